/*
 * Gives each COM class of the library one .NET interface type that joins its class interface with
 * its event interface where it has one, so a single reference serves both calls and event
 * subscriptions. Interfaces that carry CoClass can be created with new, which the runtime turns
 * into creating the named class. The five without it (CSysCom, GDDtrataBD, CPreview, CMfCampo and
 * CMfCampo2) cannot be constructed in C#, so a reference must come from another call or from a
 * cast of a returned object.
 */
namespace ObveTra
{
    using System.Runtime.InteropServices;

    // The coclass interfaces: each class of the library as its callers name it (ObveTra.CSysCom,
    // ObveTra.GDDtrataBD, ...), made of its class interface _X and its events, with the GUID of _X.
    // CoClass names the COM class that New of the interface creates.

    [ComImport, Guid("997214B5-23BD-11D7-ADEA-0040A70482AC")]
    public interface CSysCom : _CSysCom, __CSysCom_Event
    {
    }

    [ComImport, Guid("997214EB-23BD-11D7-ADEA-0040A70482AC"), CoClass(typeof(CFunGenClass))]
    public interface CFunGen : _CFunGen
    {
    }

    /// <summary>
    /// GDD is the only interface here that has both a CoClass and events, so an object made with
    /// new GDD() can have handlers attached to it directly.
    /// </summary>
    [ComImport, Guid("997214B2-23BD-11D7-ADEA-0040A70482AC"), CoClass(typeof(GDDClass))]
    public interface GDD : _GDD, __GDD_Event
    {
    }

    [ComImport, Guid("997214CE-23BD-11D7-ADEA-0040A70482AC")]
    public interface GDDtrataBD : _GDDtrataBD, __GDDtrataBD_Event
    {
    }

    /// <summary>
    /// Its events reach .NET through __CPreview_Event, whose ComEventInterface attribute routes
    /// each subscription through __CPreview_EventProvider to the __CPreview source interface.
    /// </summary>
    [ComImport, Guid("A8A219B9-48F2-11D7-AE0B-0040A70482AC")]
    public interface CPreview : _CPreview, __CPreview_Event
    {
    }

    [ComImport, Guid("997214DB-23BD-11D7-ADEA-0040A70482AC"), CoClass(typeof(CPathsClass))]
    public interface CPaths : _CPaths
    {
    }

    [ComImport, Guid("997214CC-23BD-11D7-ADEA-0040A70482AC"), CoClass(typeof(CVeiGenClass))]
    public interface CVeiGen : _CVeiGen
    {
    }

    [ComImport, Guid("7F7B5878-BC59-41EB-84E0-7DAD6ABB2550"), CoClass(typeof(CSitGenClass))]
    public interface CSitGen : _CSitGen
    {
    }

    [ComImport, Guid("997214CA-23BD-11D7-ADEA-0040A70482AC"), CoClass(typeof(CFisJurClass))]
    public interface CFisJur : _CFisJur
    {
    }

    /// <summary>
    /// With no CoClass, new CMfCampo() does not compile; field objects must be obtained from the
    /// component.
    /// </summary>
    [ComImport, Guid("7BA0454E-17B3-4E3B-AC57-7D534C45388D")]
    public interface CMfCampo : _CMfCampo
    {
    }

    [ComImport, Guid("C6314884-8C95-4E7E-9F07-0D2ED49D956B")]
    public interface CMfCampo2 : _CMfCampo2
    {
    }

    /// <summary>
    /// It shares its GUID with _CMfDados, so a QueryInterface for either type asks the object for
    /// the same interface.
    /// </summary>
    [ComImport, Guid("981F0293-AD73-4A3B-810D-0A2441F6D1ED"), CoClass(typeof(CMfDadosClass))]
    public interface CMfDados : _CMfDados
    {
    }

    [ComImport, Guid("997214C6-23BD-11D7-ADEA-0040A70482AC"), CoClass(typeof(PRDataBaseClass))]
    public interface PRDataBase : _PRDataBase
    {
    }

    [ComImport, Guid("4F742926-7C92-11D7-AE33-0040A70482AC"), CoClass(typeof(PRFieldClass))]
    public interface PRField : _PRField
    {
    }

    /// <summary>
    /// Inherits the Fields indexer from _PRRecordSet, so C# reads a column as rs["name"], which is
    /// the COM Fields("name").
    /// </summary>
    [ComImport, Guid("AC6CA643-8B2A-4D1D-8BA0-99617948006E"), CoClass(typeof(PRRecordSetClass))]
    public interface PRRecordSet : _PRRecordSet
    {
    }

    [ComImport, Guid("A693A2D9-1FB7-4EDF-AC9A-CC7B75E39C85"), CoClass(typeof(PRCollectionClass))]
    public interface PRCollection : _PRCollection
    {
    }

    [ComImport, Guid("A0DD4327-B467-4D1A-9143-7C3C77914B87"), CoClass(typeof(CPRColecaoLabelsClass))]
    public interface CPRColecaoLabels : _CPRColecaoLabels
    {
    }

    [ComImport, Guid("C8FDC255-21DF-4887-AE4F-DE00D3153751"), CoClass(typeof(CPesoWSClass))]
    public interface CPesoWS : _CPesoWS
    {
    }

    [ComImport, Guid("997214F1-23BD-11D7-ADEA-0040A70482AC"), CoClass(typeof(CPlacaChassiClass))]
    public interface CPlacaChassi : _CPlacaChassi
    {
    }

    [ComImport, Guid("BC73FD72-3A72-489E-ABB9-40CB1F7EDD31"), CoClass(typeof(CSoapWSClass))]
    public interface CSoapWS : _CSoapWS
    {
    }

    [ComImport, Guid("2B60009E-FFC1-46B4-9DD8-47443D2FBFB0"), CoClass(typeof(CStatusImpressaoClass))]
    public interface CStatusImpressao : _CStatusImpressao
    {
    }

    [ComImport, Guid("60060851-A702-11D7-AE46-0040A70482AC"), CoClass(typeof(GDDresultVOClass))]
    public interface GDDresultVO : _GDDresultVO
    {
    }

    [ComImport, Guid("6006084F-A702-11D7-AE46-0040A70482AC"), CoClass(typeof(GDDTabelaVOClass))]
    public interface GDDTabelaVO : _GDDTabelaVO
    {
    }

    [ComImport, Guid("BA8350E2-5AC9-4524-93BD-16F640824851"), CoClass(typeof(LogradResVOClass))]
    public interface LogradResVO : _LogradResVO
    {
    }
}
