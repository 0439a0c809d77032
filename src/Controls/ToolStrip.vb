' A tool strip sharing the toolbar background image and white text used by the status strip.
#Region "Imports"

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.ToolStripRenderEventArgs

#End Region

Namespace Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ToolStrip
    Inherits System.Windows.Forms.ToolStrip


#Region "Constructor"

    Public Sub New()
        MyBase.New()
        Me.BackgroundImage = My.Resources.Form_Menu_Toolbar_Background
        ' Hides the move grip normally shown at the strip's leading edge.
        GripStyle = ToolStripGripStyle.Hidden
        ForeColor = Color.White
    End Sub

#End Region

End Class


End Namespace
