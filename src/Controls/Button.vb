' Provides a button with a fixed look: a toolbar background image from the project resources,
' white text and popup flat style.
Namespace Controls
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Public Class Button
        Inherits System.Windows.Forms.Button
        '================================================================================================
        ' NOME...........: Button.vb
        ' DESCRIÇAO......: Classe de Button
        '               
        ' MANUTENÇOES....:
        '================================================================================================

#Region "Propriedades"
#End Region

#Region "Métodos"

#End Region
        ''' <summary>
        ''' These values are set in the constructor, so properties assigned afterward, such as by
        ''' designer code, replace them.
        ''' </summary>
        Public Sub New()
            Me.BackgroundImage = My.Resources.Form_Menu_Toolbar_Background
            Me.ForeColor = Color.White
            Me.FlatStyle = FlatStyle.Popup
        End Sub
    End Class
End Namespace
