Namespace Forms
''' <summary>
''' Base of the program's windows: a plain Form.
''' </summary>
Public Class frmBase
    Inherits System.Windows.Forms.Form
End Class
End Namespace
