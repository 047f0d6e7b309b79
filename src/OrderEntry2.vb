<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' TableAdapterManagerSys covers SystemDataSet only. Lookup changes are committed independently
    ''' of the order, customer and inventory saves.
    ''' </summary>
    Friend WithEvents TableAdapterManagerSys As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_SeeOnlyMyWarehouse As System.Windows.Forms.CheckBox
    Friend WithEvents CmdAdd5 As System.Windows.Forms.Button
    Friend WithEvents CmdSubstract5 As System.Windows.Forms.Button
    Friend WithEvents CmdAdd4 As System.Windows.Forms.Button
    Friend WithEvents CmdAdd3 As System.Windows.Forms.Button
    Friend WithEvents CmdAdd2 As System.Windows.Forms.Button
    Friend WithEvents CmdAdd1 As System.Windows.Forms.Button
    Friend WithEvents CmdSubstract4 As System.Windows.Forms.Button
    Friend WithEvents CmdSubstract3 As System.Windows.Forms.Button
    Friend WithEvents CmdSubstract2 As System.Windows.Forms.Button
    Friend WithEvents CmdSubstract1 As System.Windows.Forms.Button
    Friend WithEvents m_DefUPS4 As System.Windows.Forms.TextBox
    Friend WithEvents m_DefUPS3 As System.Windows.Forms.TextBox
    Friend WithEvents m_DefUPS2 As System.Windows.Forms.TextBox
    Friend WithEvents m_DefUPS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents m_TotalShipAmt As System.Windows.Forms.TextBox
    Friend WithEvents m_UPS4Header As System.Windows.Forms.Label
    Friend WithEvents m_UPS3Header As System.Windows.Forms.Label
    Friend WithEvents m_UPS2Header As System.Windows.Forms.Label
    Friend WithEvents m_UPS1Header As System.Windows.Forms.Label
    Friend WithEvents C_ups1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_ups3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_ups2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_ups5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_ups4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    ''' <summary>
    ''' DataSet.Clone copies only the schema: tables, columns, constraints and relations, with no
    ''' rows. DataSet.Copy brings the rows as well. Because the field is typed as plain DataSet,
    ''' typed table properties aren't reachable through it, and tables must be read by name, such as
    ''' Tables("Master").
    ''' </summary>
    Private OrdersDataSetClone As DataSet  ' we need to clone the orders ds to show the total amt on header under new order
    ''' <summary>
    ''' These three fields are plain DataSet references that stay Nothing until assigned. Any copy
    ''' made with Clone or Copy is independent of its source, so later edits to either one aren't
    ''' seen in the other.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet

End Class
