' Carries the system name that IMtmED requires, kept in a private field behind a plain read-write
' property.
Imports System.Runtime.Serialization

Namespace Mainframe.Mtm

    <Serializable()> _
    <DataContract()> _
    Public Class MtmED
        Implements IMtmED

        ''' <summary>
        ''' Backing field for Sistema; it stays Nothing until a value is set.
        ''' </summary>
        Private m_sistema As String

        Public Property Sistema() As String Implements IMtmED.Sistema
            Get
                Return m_sistema
            End Get
            Set(ByVal value As String)
                m_sistema = value
            End Set
        End Property

    End Class

End Namespace
