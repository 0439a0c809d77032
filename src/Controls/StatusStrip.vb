' A status strip styled with the shared toolbar background image and white text.
#Region "Imports"



#End Region

Namespace Controls

<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class StatusStrip
    Inherits System.Windows.Forms.StatusStrip


#Region "Constructor"

    Public Sub New()
        MyBase.New()
        Me.BackgroundImage = My.Resources.Form_Menu_Toolbar_Background
        ' Hides the resize grip drawn in the strip's corner.
        Me.SizingGrip = False
        Me.ForeColor = Color.White
    End Sub

#End Region

End Class


End Namespace
