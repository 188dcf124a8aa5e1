''' <summary>
''' The button of the framework's forms and lists. It is a plain Button; the forms of every module
''' place it so that their buttons are of one kind.
''' </summary>
Public Class prButton
    Inherits System.Windows.Forms.Button

End Class
