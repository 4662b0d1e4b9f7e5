<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmCadFunc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-control components owned by the form so they can be disposed together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TxtHorario As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TxtObs As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' The trial period fields are plain text boxes, so an empty or non-numeric entry reaches the
    ''' code unchanged and has to be checked before any arithmetic.
    ''' </summary>
    Friend WithEvents TxtPrazo1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrazo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ChkRecebeAdt As System.Windows.Forms.CheckBox
    Friend WithEvents TxtCartaoPonto As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts at 0, the Integer default, until code assigns it.
    ''' </summary>
    Private ID As Integer
    ''' <summary>
    ''' This is a single space, not an empty string. Comparing text against it will not match
    ''' String.Empty, and a trimmed value will never equal it.
    ''' </summary>
    Private Const EmptySpace As String = " "
End Class
