''' <summary>
''' Controls and layout come from the designer-generated half of this class.
''' </summary>
Public Class frmAndamentosProcessoLista

End Class
