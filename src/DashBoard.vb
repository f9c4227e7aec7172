' Designer-generated part of the DashBoard form, declaring its component container, tooltip,
' buttons, labels, text boxes and check box WithEvents so Handles clauses can bind their events,
' plus public fields that any code holding the form can read or set directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As Windows.Forms.ToolTip
    Friend WithEvents myMail As Windows.Forms.Button
    Friend WithEvents Label49 As Windows.Forms.Label
    Friend WithEvents Label50 As Windows.Forms.Label
    Friend WithEvents Nst0 As Windows.Forms.Label
    Friend WithEvents Nst5 As Windows.Forms.Label
    Friend WithEvents Nst4 As Windows.Forms.Label
    Friend WithEvents Nst3 As Windows.Forms.Label
    Friend WithEvents Nst2 As Windows.Forms.Label
    Friend WithEvents Nst1 As Windows.Forms.Label
    Friend WithEvents NOwe As Windows.Forms.CheckBox
    Friend WithEvents BisH As Windows.Forms.TextBox
    Friend WithEvents Label55 As Windows.Forms.Label
    Friend WithEvents Von As Windows.Forms.TextBox
    Friend WithEvents Label54 As Windows.Forms.Label
    Friend WithEvents SeMi As Windows.Forms.Button
    Friend WithEvents Pstat1 As System.Windows.Forms.Label
    Friend WithEvents Pstat5 As System.Windows.Forms.Label
    Friend WithEvents Pstat4 As System.Windows.Forms.Label
    Friend WithEvents Pstat3 As System.Windows.Forms.Label
    Friend WithEvents Pstat2 As System.Windows.Forms.Label
    Friend WithEvents Pstat0 As System.Windows.Forms.Label

    ''' <summary>
    ''' No initialiser here, so it starts as Point (0, 0) until assigned.
    ''' </summary>
    Public mouseOffset As Point
    Public statsOn As Boolean

    ''' <summary>
    ''' These flags start as False and PB2Job as 0, the Visual Basic field defaults.
    ''' </summary>
    Public SekMin As Boolean
    Public St24 As Boolean
    Public PB2Job As Integer
    Public Woche As Boolean
    Public NurClear As Boolean
    Public Monat As Boolean
    ''' <summary>
    ''' Starts as Nothing until assigned.
    ''' </summary>
    Public WocheML As String

    ''' <summary>
    ''' These counters also start at zero until assigned.
    ''' </summary>
    Public dsAgent As Double
    Public dsWait As Double
    Public dsWc As Integer
    Public Agtg As Integer

End Class
