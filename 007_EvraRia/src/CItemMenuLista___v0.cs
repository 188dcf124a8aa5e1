/*
 * Declares a COM interface made up only of properties that are read and written on an existing COM
 * object. Each property pairs a getter and a setter under one dispatch ID. Strings cross as BSTRs,
 * the icon crosses as an OLE picture interface, and flags cross as booleans. No code runs here,
 * and every access goes through the COM object that implements the interface.
 */
#pragma warning disable CS1591

namespace EvraRia
{
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this Guid binds the interface to an existing COM definition instead of
    /// creating a new one, and FHidden only hides it in type-library browsers. With no
    /// InterfaceType attribute the interface is treated as dual, so member order, with each get
    /// before its set, fixes the vtable slots. Reordering or inserting members would break
    /// early-bound calls.
    /// </summary>
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("414FCF2A-D3D6-4428-A403-F19C2B651BD4")]
    public interface _CItemMenuLista
    {
        
        /// <summary>
        /// Getter and setter share one DispId, so late-bound callers see a single property, and the
        /// BStr attributes convert between string and BSTR in each direction.
        /// </summary>
        [DispId(1073938432)]
        string Nome
        {
            [DispId(1073938432)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            
            [DispId(1073938432)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1073938433)]
        string Titulo
        {
            [DispId(1073938433)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            
            [DispId(1073938433)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1073938434)]
        string ToolTip
        {
            [DispId(1073938434)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            
            [DispId(1073938434)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Marshalled as a COM interface pointer, so a null reference passes as a null pointer.
        /// </summary>
        [DispId(1073938435)]
        stdole.StdPicture Icone
        {
            [DispId(1073938435)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            
            [DispId(1073938435)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// Boolean properties carry no MarshalAs and use the runtime's default COM marshalling for
        /// bool.
        /// </summary>
        [DispId(1073938436)]
        bool Enabled
        {
            [DispId(1073938436)]
            get;
            
            [DispId(1073938436)]
            [param: In()]
            set;
        }
        
        [DispId(1073938437)]
        bool BeginGroup
        {
            [DispId(1073938437)]
            get;
            
            [DispId(1073938437)]
            [param: In()]
            set;
        }
        
        [DispId(1073938438)]
        bool Checked
        {
            [DispId(1073938438)]
            get;
            
            [DispId(1073938438)]
            [param: In()]
            set;
        }
        
        [DispId(1073938439)]
        bool DefaultDblClick
        {
            [DispId(1073938439)]
            get;
            
            [DispId(1073938439)]
            [param: In()]
            set;
        }
        
        [DispId(1073938440)]
        bool NotVisible
        {
            [DispId(1073938440)]
            get;
            
            [DispId(1073938440)]
            [param: In()]
            set;
        }
        
        [DispId(1073938441)]
        bool SemPermissao
        {
            [DispId(1073938441)]
            get;
            
            [DispId(1073938441)]
            [param: In()]
            set;
        }

        [DispId(1073938442)]
        string ItemMenuPai
        {
            [DispId(1073938442)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            
            [DispId(1073938442)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// These three DispIds come from a separate numeric range and are not in declaration order.
        /// Late-bound calls use the DispId and vtable calls use the position, so both must stay as
        /// they are.
        /// </summary>
        [DispId(1745027078)]
        bool GerarBotao
        {
            [DispId(1745027078)]
            get;
            
            [DispId(1745027078)]
            [param: In()]
            set;
        }

        [DispId(1745027076)]
        string TituloBotao
        {
            [DispId(1745027076)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            
            [DispId(1745027076)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027089)]
        string TransacoesAssociadas
        {
            [DispId(1745027089)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            
            [DispId(1745027089)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
#pragma warning restore CS1591
