Option Strict Off
Option Explicit On

Namespace OrdersDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MasterTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Master"
            tableMapping.ColumnMappings.Add("c_invno", "c_invno")
            tableMapping.ColumnMappings.Add("c_company", "c_company")
            tableMapping.ColumnMappings.Add("c_address", "c_address")
            tableMapping.ColumnMappings.Add("c_warehouse", "c_warehouse")
            tableMapping.ColumnMappings.Add("c_custno", "c_custno")
            tableMapping.ColumnMappings.Add("c_shipno", "c_shipno")
            tableMapping.ColumnMappings.Add("c_terms", "c_terms")
            tableMapping.ColumnMappings.Add("c_totsale", "c_totsale")
            tableMapping.ColumnMappings.Add("c_ibal", "c_ibal")
            tableMapping.ColumnMappings.Add("c_colamt", "c_colamt")
            tableMapping.ColumnMappings.Add("c_discbal", "c_discbal")
            tableMapping.ColumnMappings.Add("c_discamt", "c_discamt")
            tableMapping.ColumnMappings.Add("c_sttax", "c_sttax")
            tableMapping.ColumnMappings.Add("c_cttax", "c_cttax")
            tableMapping.ColumnMappings.Add("c_cytax", "c_cytax")
            tableMapping.ColumnMappings.Add("c_subtotal", "c_subtotal")
            tableMapping.ColumnMappings.Add("c_shipamt", "c_shipamt")
            tableMapping.ColumnMappings.Add("c_sltax", "c_sltax")
            tableMapping.ColumnMappings.Add("c_ups1", "c_ups1")
            tableMapping.ColumnMappings.Add("c_ups2", "c_ups2")
            tableMapping.ColumnMappings.Add("c_ups3", "c_ups3")
            tableMapping.ColumnMappings.Add("c_ups4", "c_ups4")
            tableMapping.ColumnMappings.Add("c_ups5", "c_ups5")
            tableMapping.ColumnMappings.Add("c_taxable", "c_taxable")
            tableMapping.ColumnMappings.Add("c_wholesale", "c_wholesale")
            tableMapping.ColumnMappings.Add("c_terrcode", "c_terrcode")
            tableMapping.ColumnMappings.Add("c_taxcode", "c_taxcode")
            tableMapping.ColumnMappings.Add("c_shipvia", "c_shipvia")
            tableMapping.ColumnMappings.Add("c_dteadded", "c_dteadded")
            tableMapping.ColumnMappings.Add("c_dteupdated", "c_dteupdated")
            tableMapping.ColumnMappings.Add("c_dteclosed", "c_dteclosed")
            tableMapping.ColumnMappings.Add("c_dteconfirm", "c_dteconfirm")
            tableMapping.ColumnMappings.Add("c_dteship", "c_dteship")
            tableMapping.ColumnMappings.Add("c_dterequire", "c_dterequire")
            tableMapping.ColumnMappings.Add("c_dtedue", "c_dtedue")
            tableMapping.ColumnMappings.Add("c_ponum", "c_ponum")
            tableMapping.ColumnMappings.Add("c_addon", "c_addon")
            tableMapping.ColumnMappings.Add("c_cashdisc", "c_cashdisc")
            tableMapping.ColumnMappings.Add("c_shipping", "c_shipping")
            tableMapping.ColumnMappings.Add("c_salestax", "c_salestax")
            tableMapping.ColumnMappings.Add("c_taxitem", "c_taxitem")
            tableMapping.ColumnMappings.Add("c_typeorder", "c_typeorder")
            tableMapping.ColumnMappings.Add("c_statcode", "c_statcode")
            tableMapping.ColumnMappings.Add("c_cardid", "c_cardid")
            tableMapping.ColumnMappings.Add("c_convquote", "c_convquote")
            tableMapping.ColumnMappings.Add("c_comt1", "c_comt1")
            tableMapping.ColumnMappings.Add("c_comt2", "c_comt2")
            tableMapping.ColumnMappings.Add("c_comt3", "c_comt3")
            tableMapping.ColumnMappings.Add("c_orderfrom", "c_orderfrom")
            tableMapping.ColumnMappings.Add("c_route", "c_route")
            tableMapping.ColumnMappings.Add("c_arcode", "c_arcode")
            tableMapping.ColumnMappings.Add("c_discdays", "c_discdays")
            tableMapping.ColumnMappings.Add("c_closed", "c_closed")
            tableMapping.ColumnMappings.Add("c_userct", "c_userct")
            tableMapping.ColumnMappings.Add("c_usercf", "c_usercf")
            tableMapping.ColumnMappings.Add("c_usersp", "c_usersp")
            tableMapping.ColumnMappings.Add("c_usered", "c_usered")
            tableMapping.ColumnMappings.Add("c_deptcode", "c_deptcode")
            tableMapping.ColumnMappings.Add("c_mapcode", "c_mapcode")
            tableMapping.ColumnMappings.Add("c_cost", "c_cost")
            tableMapping.ColumnMappings.Add("c_commbase", "c_commbase")
            tableMapping.ColumnMappings.Add("c_commamt", "c_commamt")
            tableMapping.ColumnMappings.Add("c_inhouse", "c_inhouse")
            tableMapping.ColumnMappings.Add("c_totbalpluscol", "c_totbalpluscol")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Master] WHERE (([c_invno] = @Original_c_invno))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_invno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Master] ([c_invno], [c_company], [c_address], [c_warehouse], "& _ 
                "[c_custno], [c_shipno], [c_terms], [c_totsale], [c_ibal], [c_colamt], [c_discbal"& _ 
                "], [c_discamt], [c_sttax], [c_cttax], [c_cytax], [c_subtotal], [c_shipamt], [c_s"& _ 
                "ltax], [c_ups1], [c_ups2], [c_ups3], [c_ups4], [c_ups5], [c_taxable], [c_wholesa"& _ 
                "le], [c_terrcode], [c_taxcode], [c_shipvia], [c_dteadded], [c_dteupdated], [c_dt"& _ 
                "eclosed], [c_dteconfirm], [c_dteship], [c_dterequire], [c_dtedue], [c_ponum], [c"& _ 
                "_addon], [c_cashdisc], [c_shipping], [c_salestax], [c_taxitem], [c_typeorder], ["& _ 
                "c_statcode], [c_cardid], [c_convquote], [c_comt1], [c_comt2], [c_comt3], [c_orde"& _ 
                "rfrom], [c_route], [c_arcode], [c_discdays], [c_closed], [c_userct], [c_usercf],"& _ 
                " [c_usersp], [c_usered], [c_deptcode], [c_mapcode], [c_cost], [c_commbase], [c_c"& _ 
                "ommamt], [c_inhouse], [c_totbalpluscol]) VALUES (@c_invno, @c_company, @c_addres"& _ 
                "s, @c_warehouse, @c_custno, @c_shipno, @c_terms, @c_totsale, @c_ibal, @c_colamt,"& _ 
                " @c_discbal, @c_discamt, @c_sttax, @c_cttax, @c_cytax, @c_subtotal, @c_shipamt, "& _ 
                "@c_sltax, @c_ups1, @c_ups2, @c_ups3, @c_ups4, @c_ups5, @c_taxable, @c_wholesale,"& _ 
                " @c_terrcode, @c_taxcode, @c_shipvia, @c_dteadded, @c_dteupdated, @c_dteclosed, "& _ 
                "@c_dteconfirm, @c_dteship, @c_dterequire, @c_dtedue, @c_ponum, @c_addon, @c_cash"& _ 
                "disc, @c_shipping, @c_salestax, @c_taxitem, @c_typeorder, @c_statcode, @c_cardid"& _ 
                ", @c_convquote, @c_comt1, @c_comt2, @c_comt3, @c_orderfrom, @c_route, @c_arcode,"& _ 
                " @c_discdays, @c_closed, @c_userct, @c_usercf, @c_usersp, @c_usered, @c_deptcode"& _ 
                ", @c_mapcode, @c_cost, @c_commbase, @c_commamt, @c_inhouse, @c_totbalpluscol);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM Master WHERE (c_invno = "& _ 
                "@c_invno)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_company", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_company", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_address", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_terms", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_terms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totsale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totsale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ibal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_ibal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_colamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_colamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discbal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_discbal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_discamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cytax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cytax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_subtotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_subtotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_shipamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sltax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sltax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxable", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_taxable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_wholesale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_wholesale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_terrcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_terrcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_taxcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipvia", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipvia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteadded", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteadded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteupdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteupdated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteclosed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteclosed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteconfirm", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteconfirm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dterequire", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dterequire", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dtedue", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dtedue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ponum", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_ponum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_addon", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_addon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cashdisc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_cashdisc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipping", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipping", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_salestax", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_salestax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxitem", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_taxitem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typeorder", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typeorder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cardid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_cardid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_convquote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_convquote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt2", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt3", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_orderfrom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_orderfrom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_route", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_route", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_arcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_arcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discdays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discdays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_closed", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_closed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_userct", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_userct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usercf", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_usercf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usersp", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_usersp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usered", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_usered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_deptcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_deptcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_mapcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_mapcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cost", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_commbase", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_commbase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_commamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_commamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_inhouse", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_inhouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totbalpluscol", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totbalpluscol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Master] SET [c_invno] = @c_invno, [c_company] = @c_company, [c_add"& _ 
                "ress] = @c_address, [c_warehouse] = @c_warehouse, [c_custno] = @c_custno, [c_shi"& _ 
                "pno] = @c_shipno, [c_terms] = @c_terms, [c_totsale] = @c_totsale, [c_ibal] = @c_"& _ 
                "ibal, [c_colamt] = @c_colamt, [c_discbal] = @c_discbal, [c_discamt] = @c_discamt"& _ 
                ", [c_sttax] = @c_sttax, [c_cttax] = @c_cttax, [c_cytax] = @c_cytax, [c_subtotal]"& _ 
                " = @c_subtotal, [c_shipamt] = @c_shipamt, [c_sltax] = @c_sltax, [c_ups1] = @c_up"& _ 
                "s1, [c_ups2] = @c_ups2, [c_ups3] = @c_ups3, [c_ups4] = @c_ups4, [c_ups5] = @c_up"& _ 
                "s5, [c_taxable] = @c_taxable, [c_wholesale] = @c_wholesale, [c_terrcode] = @c_te"& _ 
                "rrcode, [c_taxcode] = @c_taxcode, [c_shipvia] = @c_shipvia, [c_dteadded] = @c_dt"& _ 
                "eadded, [c_dteupdated] = @c_dteupdated, [c_dteclosed] = @c_dteclosed, [c_dteconf"& _ 
                "irm] = @c_dteconfirm, [c_dteship] = @c_dteship, [c_dterequire] = @c_dterequire, "& _ 
                "[c_dtedue] = @c_dtedue, [c_ponum] = @c_ponum, [c_addon] = @c_addon, [c_cashdisc]"& _ 
                " = @c_cashdisc, [c_shipping] = @c_shipping, [c_salestax] = @c_salestax, [c_taxit"& _ 
                "em] = @c_taxitem, [c_typeorder] = @c_typeorder, [c_statcode] = @c_statcode, [c_c"& _ 
                "ardid] = @c_cardid, [c_convquote] = @c_convquote, [c_comt1] = @c_comt1, [c_comt2"& _ 
                "] = @c_comt2, [c_comt3] = @c_comt3, [c_orderfrom] = @c_orderfrom, [c_route] = @c"& _ 
                "_route, [c_arcode] = @c_arcode, [c_discdays] = @c_discdays, [c_closed] = @c_clos"& _ 
                "ed, [c_userct] = @c_userct, [c_usercf] = @c_usercf, [c_usersp] = @c_usersp, [c_u"& _ 
                "sered] = @c_usered, [c_deptcode] = @c_deptcode, [c_mapcode] = @c_mapcode, [c_cos"& _ 
                "t] = @c_cost, [c_commbase] = @c_commbase, [c_commamt] = @c_commamt, [c_inhouse] "& _ 
                "= @c_inhouse, [c_totbalpluscol] = @c_totbalpluscol WHERE (([c_invno] = @Original"& _ 
                "_c_invno));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM Master WHERE (c_invno = "& _ 
                "@c_invno)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_company", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_company", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_address", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_terms", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_terms", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totsale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totsale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ibal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_ibal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_colamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_colamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discbal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_discbal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_discamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cytax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cytax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_subtotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_subtotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_shipamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sltax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sltax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ups5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_ups5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxable", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_taxable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_wholesale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_wholesale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_terrcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_terrcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_taxcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipvia", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipvia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteadded", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteadded", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteupdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteupdated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteclosed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteclosed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteconfirm", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteconfirm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dterequire", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dterequire", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dtedue", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dtedue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ponum", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_ponum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_addon", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_addon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cashdisc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_cashdisc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipping", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipping", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_salestax", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_salestax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxitem", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_taxitem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typeorder", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typeorder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cardid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_cardid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_convquote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_convquote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt2", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt3", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_orderfrom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_orderfrom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_route", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_route", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_arcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_arcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discdays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discdays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_closed", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_closed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_userct", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_userct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usercf", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_usercf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usersp", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_usersp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usered", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_usered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_deptcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_deptcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_mapcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_mapcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cost", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_commbase", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_commbase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_commamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_commamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_inhouse", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_inhouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totbalpluscol", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totbalpluscol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_invno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.EvmeRelOrdersConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(15) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_invn"& _ 
                "o = @c_invno)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_stat"& _ 
                "code <> @c_statcode)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_stat"& _ 
                "code = @c_statcode)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_stat"& _ 
                "code = @c_statcode) ORDER BY c_invno"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_stat"& _ 
                "code <> @c_statcode) AND (c_dteship >= @c_dteship)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE ((c_cus"& _ 
                "tno = @c_custno) OR (c_shipno = @c_custno)) AND (c_dteship >= @c_dteship) AND (c"& _ 
                "_statcode <> @c_statcode)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_clos"& _ 
                "ed = @c_closed)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_closed", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_closed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_stat"& _ 
                "code <> @c_statcode) AND (c_dteclosed < @c_dteclosed)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteclosed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteclosed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_cust"& _ 
                "no = @c_custno) AND ((c_dteship >= @c_dteship) OR (c_statcode = @c_statcode))"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_ship"& _ 
                "no = @c_shipno)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipno", Global.System.Data.SqlDbType.NChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_ship"& _ 
                "no = @c_shipno) AND (c_statcode = @c_statcode)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipno", Global.System.Data.SqlDbType.NChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_dtes"& _ 
                "hip >= @c_dteship) AND (c_typeorder = @c_typeorder) AND (c_statcode = @c_statcod"& _ 
                "e)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typeorder", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typeorder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_stat"& _ 
                "code = @c_statcode) AND (c_dteclosed >= @c_dteclosed)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteclosed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteclosed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_ware"& _ 
                "house = @c_warehouse) AND (c_statcode = @c_statcode)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, "& _ 
                "c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_"& _ 
                "subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable,"& _ 
                " c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dtec"& _ 
                "losed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cash"& _ 
                "disc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_co"& _ 
                "nvquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, "& _ 
                "c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost,"& _ 
                " c_commbase, c_commamt, c_inhouse, c_totbalpluscol FROM dbo.Master WHERE (c_ware"& _ 
                "house = @c_warehouse) AND (c_shipno = @c_shipno) AND (c_typeorder = @c_typeorder"& _ 
                ") AND (c_statcode = @c_statcode)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipno", Global.System.Data.SqlDbType.NChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typeorder", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typeorder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As OrdersDataSet.MasterDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As OrdersDataSet.MasterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As OrdersDataSet.MasterDataTable = New OrdersDataSet.MasterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInvNo(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_invno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (c_invno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_invno,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNotOpen(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOnlyStat(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOpenList(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPostDate(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_statcode As String, ByVal c_dteship As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_statcode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_dteship,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPostShipNo(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_custno As String, ByVal c_dteship As Date, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (c_custno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_custno,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_dteship,Date)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPrdClosed(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_closed As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (c_closed Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_closed,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPurgeDate(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_statcode As String, ByVal c_dteclosed As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_statcode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_dteclosed,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySalesCall(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_custno As String, ByVal c_dteship As Date, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (c_custno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_custno,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_dteship,Date)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByShipNo(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_shipno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (c_shipno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_shipno,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByShipNoStat(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_shipno As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (c_shipno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_shipno,String)
            End If
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByShipReturn(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_dteship As Date, ByVal c_typeorder As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_dteship,Date)
            If (c_typeorder Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_typeorder,String)
            End If
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStatClosed(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_statcode As String, ByVal c_dteclosed As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_statcode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_dteclosed,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStatCode(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_warehouse As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (c_warehouse Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_warehouse,String)
            End If
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTestAddNo(ByVal dataTable As OrdersDataSet.MasterDataTable, ByVal c_warehouse As String, ByVal c_shipno As String, ByVal c_typeorder As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (c_warehouse Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_warehouse,String)
            End If
            If (c_shipno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_shipno,String)
            End If
            If (c_typeorder Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(c_typeorder,String)
            End If
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(c_statcode,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As OrdersDataSet.MasterDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As OrdersDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Master")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
    End Class
    
End Namespace
