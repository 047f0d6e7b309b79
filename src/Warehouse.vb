Imports System.Data.SqlClient
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Warehouse
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents C_countryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelOptionsSourceCountry As System.Windows.Forms.BindingSource
    Friend WithEvents C_chopmaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_clbdefTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_upsnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_timeoutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_isthist1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_holdsysCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_activeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SelOptionsSourceIV As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsSourceRT As System.Windows.Forms.BindingSource
    Friend WithEvents C_prttimerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_arcodeTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The one ToolTip component supplies hover text for any control it is given a caption for, and
    ''' it is added to the components container, so Dispose releases it.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' A DateTimePicker always holds a valid date, so binding it to a column that can be empty
    ''' needs care when a row has no value.
    ''' </summary>
    Friend WithEvents C_lstclyearDateTimePicker As DateTimePicker
    Friend WithEvents C_lstcldateDateTimePicker As DateTimePicker
    Friend WithEvents C_installidTextBox As TextBox
    Friend WithEvents ChopSizeComboBox As ComboBox
    Friend WithEvents ShipSizeComboBox As ComboBox
    Friend WithEvents C_shplabsizeTextBox As TextBox
    Friend WithEvents C_chplabsizeTextBox As TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread only while Enabled is True, so handlers
    ''' may touch controls directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents C_headwoTextBox As TextBox
    Friend WithEvents C_headivTextBox As TextBox
    Friend WithEvents C_headsoTextBox As TextBox
    Friend WithEvents C_spare3TextBox As TextBox
    Friend WithEvents C_spare2TextBox As TextBox
    Friend WithEvents C_spare1TextBox As TextBox
    Friend WithEvents C_spare8CheckBox As CheckBox
    Friend WithEvents C_spare7CheckBox As CheckBox
    Friend WithEvents C_spare6TextBox As TextBox
    Friend WithEvents C_spare5TextBox As TextBox
    Friend WithEvents C_spare4TextBox As TextBox
    Friend WithEvents C_headcfTextBox As TextBox
    Friend WithEvents m_LinkEditDefPOShipTo As LinkLabel

    Dim vp_KeyIDCount As Short = -1   'This counter needs to be -1 because varible start with 0 and not 1
    ''' <summary>
    ''' These flags all start False, so nothing is treated as added, changed or ready for saving
    ''' until code in the class sets them.
    ''' </summary>
    Dim vp_IncMentCounter As Boolean = False
    Dim vp_AddingNewItem As Boolean = False
    Dim vp_InputHasChg As Boolean = False
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_cOptions As String = ""
    ''' <summary>
    ''' The timer fields below start out with the timer marked off and the tick count at zero.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False

    ''' <summary>
    ''' InitializeComponent creates and binds every control above, so it must run before any other
    ''' code touches them; all of those fields stay Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' The components container exists only if the designer added a non-visual component
            ' such as the timer or tooltip, hence the Nothing check; when disposing is False the
            ' call comes from finalization, and managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and window handle, so controls on the form
            ' are released here rather than through components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
