/*
 * Receives the calls of the __prList interface and routes each one to a matching public delegate
 * field, so managed code can react to list, button, menu, mouse and key events by assigning
 * handlers. Each interface method checks its own delegate field: when the field holds a handler it
 * is invoked with the same arguments, and when the field is null the call does nothing. Arguments
 * passed by ref travel both ways, so a handler can overwrite them and the caller reads the new
 * values once the call returns. The internal constructor starts with every handler field null and
 * the cookie at 0, and no method reads or changes the cookie.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;


    /// <summary>
    /// ClassInterfaceType.None stops COM interop from generating a class interface, so COM clients
    /// reach this object only through the interfaces it implements, here __prList. FHidden marks
    /// the type as hidden in type-library browsers.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prList_SinkHelper : __prList {
        /// <summary>
        /// Every handler field is public, so any holder of the instance can replace it or combine
        /// handlers with +=. A combined delegate runs its handlers in order; if one throws, the
        /// rest are skipped and the exception reaches whoever called the interface method.
        /// </summary>
        public
        __prList_BotaoImprimirClickEventHandler m_BotaoImprimirClickDelegate;
        public
        __prList_DepoisDeImprimirListaEventHandler m_DepoisDeImprimirListaDelegate;
        public
        __prList_BotaoClickEventHandler m_BotaoClickDelegate;
        public
        __prList_AntesDeIniciarRemocaoItensEventHandler m_AntesDeIniciarRemocaoItensDelegate;
        public
        __prList_AntesDeRemoverItemEventHandler m_AntesDeRemoverItemDelegate;
        public
        __prList_DepoisDeRemoverItemEventHandler m_DepoisDeRemoverItemDelegate;
        public
        __prList_BotaoFecharClickEventHandler m_BotaoFecharClickDelegate;
        public
        __prList_BotaoLocalizarValidaEventHandler m_BotaoLocalizarValidaDelegate;
        public
        __prList_BotaoLocalizarEnviaEventHandler m_BotaoLocalizarEnviaDelegate;
        public
        __prList_ItemClickEventHandler m_ItemClickDelegate;
        public
        __prList_ItemCheckEventHandler m_ItemCheckDelegate;
        public
        __prList_ListClearEventHandler m_ListClearDelegate;
        public
        __prList_AntesDeAgruparItensEventHandler m_AntesDeAgruparItensDelegate;
        public
        __prList_AntesAbrirMenuEventHandler m_AntesAbrirMenuDelegate;
        public
        __prList_ItemMenuClicadoEventHandler m_ItemMenuClicadoDelegate;
        public
        __prList_ColunaClicadaEventHandler m_ColunaClicadaDelegate;
        public
        __prList_AntesDeMoverItemEventHandler m_AntesDeMoverItemDelegate;
        public
        __prList_HabilitaBotoesMovimentoEventHandler m_HabilitaBotoesMovimentoDelegate;
        public
        __prList_HabilitaItensMenuListaEventHandler m_HabilitaItensMenuListaDelegate;
        public
        __prList_RefreshingEventHandler m_RefreshingDelegate;
        public
        __prList_MouseDownEventHandler m_MouseDownDelegate;
        public
        __prList_MouseMoveEventHandler m_MouseMoveDelegate;
        public
        __prList_MouseUpEventHandler m_MouseUpDelegate;
        public
        __prList_DblClickEventHandler m_DblClickDelegate;
        public
        __prList_KeyUpEventHandler m_KeyUpDelegate;
        public
        __prList_BotaoOKClickEventHandler m_BotaoOKClickDelegate;
        public
        __prList_BotaoCancelarClickEventHandler m_BotaoCancelarClickDelegate;
        /// <summary>
        /// Set to 0 by the constructor; no method in this class reads or writes it, so its value is
        /// whatever the holder of the instance stores there.
        /// </summary>
        public
        int m_dwCookie;

        /// <summary>
        /// Events with no parameters only signal that something happened; the handler receives no
        /// data and hands nothing back to the caller.
        /// </summary>
        public void BotaoImprimirClick() {
            if (m_BotaoImprimirClickDelegate != null) {
                m_BotaoImprimirClickDelegate();
                return;
            };
        }

        /// <summary>
        /// Both flags are passed by value, so a handler can read them, but any change it makes
        /// stays local to the handler.
        /// </summary>
        public void DepoisDeImprimirLista(bool b,
            bool c) {
            if (m_DepoisDeImprimirListaDelegate != null) {
                m_DepoisDeImprimirListaDelegate(b, c);
                return;
            };
        }

        public void BotaoClick() {
            if (m_BotaoClickDelegate != null) {
                m_BotaoClickDelegate();
                return;
            };
        }

        /// <summary>
        /// Because b is passed by ref, a handler can change it and the caller sees the new value;
        /// with no handler assigned, b comes back exactly as it was passed in. With combined
        /// handlers, each one sees the value left by the one before, so the last writer wins. For
        /// example, if the caller passes false, the first handler sets true and the second leaves
        /// it alone, the caller gets true.
        /// </summary>
        public void AntesDeIniciarRemocaoItens(ref bool b) {
            if (m_AntesDeIniciarRemocaoItensDelegate != null) {
                m_AntesDeIniciarRemocaoItensDelegate(ref b);
                return;
            };
        }

        /// <summary>
        /// Unlike DepoisDeRemoverItem below, the int b is passed by ref here, so a handler can
        /// replace the value the caller goes on to use.
        /// </summary>
        public void AntesDeRemoverItem(ref int b) {
            if (m_AntesDeRemoverItemDelegate != null) {
                m_AntesDeRemoverItemDelegate(ref b);
                return;
            };
        }

        /// <summary>
        /// Passed by value, so the handler only learns b and cannot send a value back.
        /// </summary>
        public void DepoisDeRemoverItem(int b) {
            if (m_DepoisDeRemoverItemDelegate != null) {
                m_DepoisDeRemoverItemDelegate(b);
                return;
            };
        }

        /// <summary>
        /// Uses the same two-way bool as AntesDeIniciarRemocaoItens. BotaoLocalizarValida,
        /// BotaoOKClick and BotaoCancelarClick follow the same pattern.
        /// </summary>
        public void BotaoFecharClick(ref bool b) {
            if (m_BotaoFecharClickDelegate != null) {
                m_BotaoFecharClickDelegate(ref b);
                return;
            };
        }

        public void BotaoLocalizarValida(ref bool b) {
            if (m_BotaoLocalizarValidaDelegate != null) {
                m_BotaoLocalizarValidaDelegate(ref b);
                return;
            };
        }

        public void BotaoLocalizarEnvia() {
            if (m_BotaoLocalizarEnviaDelegate != null) {
                m_BotaoLocalizarEnviaDelegate();
                return;
            };
        }

        public void ItemClick(int b) {
            if (m_ItemClickDelegate != null) {
                m_ItemClickDelegate(b);
                return;
            };
        }

        public void ItemCheck(int b) {
            if (m_ItemCheckDelegate != null) {
                m_ItemCheckDelegate(b);
                return;
            };
        }

        public void ListClear() {
            if (m_ListClearDelegate != null) {
                m_ListClearDelegate();
                return;
            };
        }

        public void AntesDeAgruparItens(ref bool b) {
            if (m_AntesDeAgruparItensDelegate != null) {
                m_AntesDeAgruparItensDelegate(ref b);
                return;
            };
        }

        /// <summary>
        /// Because b is an object passed by ref, a handler can make the caller's variable point to
        /// a different object, not just change the one it was given. c is a two-way bool, as in the
        /// methods above.
        /// </summary>
        public void AntesAbrirMenu(ref object b,
            ref bool c) {
            if (m_AntesAbrirMenuDelegate != null) {
                m_AntesAbrirMenuDelegate(ref b, ref c);
                return;
            };
        }

        /// <summary>
        /// The string b is passed by value, so only the flag c can carry a result back to the
        /// caller.
        /// </summary>
        public void ItemMenuClicado(string b,
            ref bool c) {
            if (m_ItemMenuClicadoDelegate != null) {
                m_ItemMenuClicadoDelegate(b, ref c);
                return;
            };
        }

        /// <summary>
        /// The short b is passed by ref, so a handler can overwrite it before the caller reads it
        /// back.
        /// </summary>
        public void ColunaClicada(ref short b) {
            if (m_ColunaClicadaDelegate != null) {
                m_ColunaClicadaDelegate(ref b);
                return;
            };
        }

        /// <summary>
        /// b is input only; c is the only value the handler can change for the caller.
        /// </summary>
        public void AntesDeMoverItem(int b,
            ref int c) {
            if (m_AntesDeMoverItemDelegate != null) {
                m_AntesDeMoverItemDelegate(b, ref c);
                return;
            };
        }

        /// <summary>
        /// c and d are separate by-ref flags. A handler may set either one, both or neither, and
        /// any flag it leaves alone returns holding the caller's own value.
        /// </summary>
        public void HabilitaBotoesMovimento(int b,
            ref bool c,
            ref bool d) {
            if (m_HabilitaBotoesMovimentoDelegate != null) {
                m_HabilitaBotoesMovimentoDelegate(b, ref c, ref d);
                return;
            };
        }

        public void HabilitaItensMenuLista() {
            if (m_HabilitaItensMenuListaDelegate != null) {
                m_HabilitaItensMenuListaDelegate();
                return;
            };
        }

        public void Refreshing() {
            if (m_RefreshingDelegate != null) {
                m_RefreshingDelegate();
                return;
            };
        }

        /// <summary>
        /// All four arguments are passed by ref, so a handler can change the two shorts and the two
        /// floats before the caller reads them back. Nothing here checks their ranges. MouseMove
        /// and MouseUp below have the same shape.
        /// </summary>
        public void MouseDown(ref short b,
            ref short c,
            ref float d,
            ref float e) {
            if (m_MouseDownDelegate != null) {
                m_MouseDownDelegate(ref b, ref c, ref d, ref e);
                return;
            };
        }

        public void MouseMove(ref short b,
            ref short c,
            ref float d,
            ref float e) {
            if (m_MouseMoveDelegate != null) {
                m_MouseMoveDelegate(ref b, ref c, ref d, ref e);
                return;
            };
        }

        public void MouseUp(ref short b,
            ref short c,
            ref float d,
            ref float e) {
            if (m_MouseUpDelegate != null) {
                m_MouseUpDelegate(ref b, ref c, ref d, ref e);
                return;
            };
        }

        public void DblClick() {
            if (m_DblClickDelegate != null) {
                m_DblClickDelegate();
                return;
            };
        }

        /// <summary>
        /// Both shorts are passed by ref, so a handler can rewrite either one before the caller
        /// reads them back.
        /// </summary>
        public void KeyUp(ref short b,
            ref short c) {
            if (m_KeyUpDelegate != null) {
                m_KeyUpDelegate(ref b, ref c);
                return;
            };
        }

        public void BotaoOKClick(ref bool b) {
            if (m_BotaoOKClickDelegate != null) {
                m_BotaoOKClickDelegate(ref b);
                return;
            };
        }

        public void BotaoCancelarClick(ref bool b) {
            if (m_BotaoCancelarClickDelegate != null) {
                m_BotaoCancelarClickDelegate(ref b);
                return;
            };
        }

        /// <summary>
        /// Internal, so only code in this assembly can create the sink. Because every handler slot
        /// starts empty, each interface method does nothing until a delegate is assigned.
        /// </summary>
        internal __prList_SinkHelper() {
            m_dwCookie = 0;
            m_BotaoImprimirClickDelegate = null;
            m_DepoisDeImprimirListaDelegate = null;
            m_BotaoClickDelegate = null;
            m_AntesDeIniciarRemocaoItensDelegate = null;
            m_AntesDeRemoverItemDelegate = null;
            m_DepoisDeRemoverItemDelegate = null;
            m_BotaoFecharClickDelegate = null;
            m_BotaoLocalizarValidaDelegate = null;
            m_BotaoLocalizarEnviaDelegate = null;
            m_ItemClickDelegate = null;
            m_ItemCheckDelegate = null;
            m_ListClearDelegate = null;
            m_AntesDeAgruparItensDelegate = null;
            m_AntesAbrirMenuDelegate = null;
            m_ItemMenuClicadoDelegate = null;
            m_ColunaClicadaDelegate = null;
            m_AntesDeMoverItemDelegate = null;
            m_HabilitaBotoesMovimentoDelegate = null;
            m_HabilitaItensMenuListaDelegate = null;
            m_RefreshingDelegate = null;
            m_MouseDownDelegate = null;
            m_MouseMoveDelegate = null;
            m_MouseUpDelegate = null;
            m_DblClickDelegate = null;
            m_KeyUpDelegate = null;
            m_BotaoOKClickDelegate = null;
            m_BotaoCancelarClickDelegate = null;
        }
    }
}
