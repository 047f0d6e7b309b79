' Declares a Windows Forms form class that holds references to its controls and some DataSet
' slots, with no methods of its own. Each control field is Friend WithEvents. Friend lets any code
' in the same assembly read or replace these fields. WithEvents means a handler written with a
' Handles clause follows whatever object the field points to at the time. Assigning a new control
' to a field moves such handlers to the new control, and setting the field to Nothing detaches
' them. The controls are twelve numbered text boxes, a cost text box, two buttons, a link label,
' two limit text boxes, many grid columns and a LoadDataThread1 component. The three DataSet
' fields are separate slots that start as Nothing and must be assigned before any member is used.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The twelve C_prevq text boxes are numbered 01 to 12 but declared out of order. Declaration
    ''' order has no effect on where they appear or how Tab moves between them. Those follow
    ''' properties such as Location, Dock and TabIndex, so reordering these lines is harmless.
    ''' </summary>
    Friend WithEvents C_prevq04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq06TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq09TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq08TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq07TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_prevq12TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The text box exposes its content only as a String, so any arithmetic on it needs a parse.
    ''' Parse throws on text that is not a number, while TryParse returns False and leaves the
    ''' target at zero.
    ''' </summary>
    Friend WithEvents C_costshpTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LoadDataThread1 is the only field here whose type comes from outside the framework, from the
    ''' EvmeRel namespace. Because it is WithEvents, any event that type raises can be handled with
    ''' a Handles LoadDataThread1 clause.
    ''' </summary>
    Friend WithEvents LoadDataThread1 As EvmeRel.LoadDataThread
    ''' <summary>
    ''' A Button raises Click on a mouse press, but also when PerformClick is called or when it is
    ''' the form's AcceptButton and Enter is pressed. A Click handler therefore cannot assume the
    ''' user clicked it.
    ''' </summary>
    Friend WithEvents CmdLostSales As System.Windows.Forms.Button
    ''' <summary>
    ''' The grid columns are declared as fields so that code can reach them directly. Their numbers
    ''' say nothing about display order, which comes from each column's DisplayIndex, and gaps in
    ''' the numbering are harmless.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A text box column's DefaultCellStyle.Format changes only how a value is shown, not the value
    ''' stored in the cell. A column can display rounded or formatted numbers while keeping the full
    ''' value underneath.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' c_chopsize and c_aloc are the only columns with descriptive names. Code that looks a column
    ''' up by string uses the column's Name property, which is set separately and need not equal the
    ''' field name.
    ''' </summary>
    Friend WithEvents c_chopsize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_aloc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' When a check box cell is toggled, the new value is not committed until the cell leaves edit
    ''' mode. CellValueChanged therefore fires late unless CommitEdit is called, for example from
    ''' CurrentCellDirtyStateChanged. With ThreeState set, the value is a CheckState instead of a
    ''' Boolean.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Editing a text box column uses a TextBox editing control, which the grid passes out through
    ''' its EditingControlShowing event. The typed text is converted to the cell's ValueType when
    ''' the edit is committed, and a failed conversion raises the grid's DataError event.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A LinkLabel reports clicks on its link area through the LinkClicked event.
    ''' </summary>
    Friend WithEvents m_RenameItemLink As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' m_LeftLimitChr and m_RightLimitChr are a pair of separate text boxes with no link between
    ''' them. TextBox.MaxLength limits only what the user types, not text assigned from code, so any
    ''' length rule for these limits has to be checked wherever Text is set.
    ''' </summary>
    Friend WithEvents m_LeftLimitChr As System.Windows.Forms.TextBox
    Friend WithEvents m_RightLimitChr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With WithEvents, a handler for this button can be declared as Handles CmdpoRecButton.Click.
    ''' Setting the field to Nothing or to another Button detaches or moves that handler.
    ''' </summary>
    Friend WithEvents CmdpoRecButton As System.Windows.Forms.Button

#Region "Variable Declarations:"
    'Totals the update costs
#End Region

#Region "Item Variables:"
#End Region

#Region "Dataset Variables:"
    ''' <summary>
    ''' InventoryClone is declared as a plain DataSet, not InventoryDataSet. Typed tables and row
    ''' properties are not available through it without a cast, and it stays Nothing until assigned.
    ''' </summary>
    Private InventoryClone As DataSet
#End Region

#Region "Kit/Subkit Variable Declarations:"

#End Region

#Region "Other Variable Declarations:"
#End Region

#Region "Item Fields used when Running from Orders:"
    ''' <summary> 
    ''' Object variables declared to hold the various datasets when encrypting with a new password.
    ''' </summary> 		
    Private m_DataSetClone1 As DataSet
    ''' <summary>
    ''' Both clone holders are plain DataSets that stay Nothing until assigned. They are independent
    ''' of InventoryClone above and of each other.
    ''' </summary>
    Private m_DataSetClone2 As DataSet
#End Region

End Class
