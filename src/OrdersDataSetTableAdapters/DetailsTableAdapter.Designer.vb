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
    Partial Public Class DetailsTableAdapter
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
            tableMapping.DataSetTable = "Details"
            tableMapping.ColumnMappings.Add("c_keyid", "c_keyid")
            tableMapping.ColumnMappings.Add("c_invno", "c_invno")
            tableMapping.ColumnMappings.Add("c_warehouse", "c_warehouse")
            tableMapping.ColumnMappings.Add("c_custno", "c_custno")
            tableMapping.ColumnMappings.Add("c_shipno", "c_shipno")
            tableMapping.ColumnMappings.Add("c_itemno", "c_itemno")
            tableMapping.ColumnMappings.Add("c_descrip", "c_descrip")
            tableMapping.ColumnMappings.Add("c_qtyord", "c_qtyord")
            tableMapping.ColumnMappings.Add("c_qtyship", "c_qtyship")
            tableMapping.ColumnMappings.Add("c_qtyback", "c_qtyback")
            tableMapping.ColumnMappings.Add("c_chopsize", "c_chopsize")
            tableMapping.ColumnMappings.Add("c_aloc", "c_aloc")
            tableMapping.ColumnMappings.Add("c_aloc2", "c_aloc2")
            tableMapping.ColumnMappings.Add("c_aloc3", "c_aloc3")
            tableMapping.ColumnMappings.Add("c_location", "c_location")
            tableMapping.ColumnMappings.Add("c_usage", "c_usage")
            tableMapping.ColumnMappings.Add("c_ship", "c_ship")
            tableMapping.ColumnMappings.Add("c_footage", "c_footage")
            tableMapping.ColumnMappings.Add("c_footage2", "c_footage2")
            tableMapping.ColumnMappings.Add("c_discamt", "c_discamt")
            tableMapping.ColumnMappings.Add("c_disc", "c_disc")
            tableMapping.ColumnMappings.Add("c_uom", "c_uom")
            tableMapping.ColumnMappings.Add("c_class", "c_class")
            tableMapping.ColumnMappings.Add("c_type", "c_type")
            tableMapping.ColumnMappings.Add("c_typesale", "c_typesale")
            tableMapping.ColumnMappings.Add("c_typeorder", "c_typeorder")
            tableMapping.ColumnMappings.Add("c_statcode", "c_statcode")
            tableMapping.ColumnMappings.Add("c_left1", "c_left1")
            tableMapping.ColumnMappings.Add("c_left2", "c_left2")
            tableMapping.ColumnMappings.Add("c_left3", "c_left3")
            tableMapping.ColumnMappings.Add("c_right1", "c_right1")
            tableMapping.ColumnMappings.Add("c_right2", "c_right2")
            tableMapping.ColumnMappings.Add("c_right3", "c_right3")
            tableMapping.ColumnMappings.Add("c_runitprice", "c_runitprice")
            tableMapping.ColumnMappings.Add("c_funitprice", "c_funitprice")
            tableMapping.ColumnMappings.Add("c_totprice", "c_totprice")
            tableMapping.ColumnMappings.Add("c_subtotal", "c_subtotal")
            tableMapping.ColumnMappings.Add("c_sltax", "c_sltax")
            tableMapping.ColumnMappings.Add("c_totsale", "c_totsale")
            tableMapping.ColumnMappings.Add("c_salestax", "c_salestax")
            tableMapping.ColumnMappings.Add("c_sttax", "c_sttax")
            tableMapping.ColumnMappings.Add("c_cttax", "c_cttax")
            tableMapping.ColumnMappings.Add("c_cytax", "c_cytax")
            tableMapping.ColumnMappings.Add("c_taxable", "c_taxable")
            tableMapping.ColumnMappings.Add("c_wholesale", "c_wholesale")
            tableMapping.ColumnMappings.Add("c_dterequire", "c_dterequire")
            tableMapping.ColumnMappings.Add("c_dteship", "c_dteship")
            tableMapping.ColumnMappings.Add("c_discdep", "c_discdep")
            tableMapping.ColumnMappings.Add("c_comt1", "c_comt1")
            tableMapping.ColumnMappings.Add("c_comt2", "c_comt2")
            tableMapping.ColumnMappings.Add("c_comt3", "c_comt3")
            tableMapping.ColumnMappings.Add("c_shipfrom", "c_shipfrom")
            tableMapping.ColumnMappings.Add("c_cost", "c_cost")
            tableMapping.ColumnMappings.Add("c_discounton", "c_discounton")
            tableMapping.ColumnMappings.Add("c_discid1", "c_discid1")
            tableMapping.ColumnMappings.Add("c_discid2", "c_discid2")
            tableMapping.ColumnMappings.Add("c_discid3", "c_discid3")
            tableMapping.ColumnMappings.Add("c_discid4", "c_discid4")
            tableMapping.ColumnMappings.Add("c_discid5", "c_discid5")
            tableMapping.ColumnMappings.Add("c_discid6", "c_discid6")
            tableMapping.ColumnMappings.Add("c_aprice1", "c_aprice1")
            tableMapping.ColumnMappings.Add("c_aprice2", "c_aprice2")
            tableMapping.ColumnMappings.Add("c_aprice3", "c_aprice3")
            tableMapping.ColumnMappings.Add("c_aprice4", "c_aprice4")
            tableMapping.ColumnMappings.Add("c_aprice5", "c_aprice5")
            tableMapping.ColumnMappings.Add("c_aqty1", "c_aqty1")
            tableMapping.ColumnMappings.Add("c_aqty2", "c_aqty2")
            tableMapping.ColumnMappings.Add("c_aqty3", "c_aqty3")
            tableMapping.ColumnMappings.Add("c_aqty4", "c_aqty4")
            tableMapping.ColumnMappings.Add("c_aqty5", "c_aqty5")
            tableMapping.ColumnMappings.Add("c_altqty", "c_altqty")
            tableMapping.ColumnMappings.Add("c_altid", "c_altid")
            tableMapping.ColumnMappings.Add("c_outsidecut", "c_outsidecut")
            tableMapping.ColumnMappings.Add("c_sortlock", "c_sortlock")
            tableMapping.ColumnMappings.Add("c_sortkey", "c_sortkey")
            tableMapping.ColumnMappings.Add("c_itemkey", "c_itemkey")
            tableMapping.ColumnMappings.Add("c_done", "c_done")
            tableMapping.ColumnMappings.Add("c_done2", "c_done2")
            tableMapping.ColumnMappings.Add("c_addon", "c_addon")
            tableMapping.ColumnMappings.Add("c_invtkeyid", "c_invtkeyid")
            tableMapping.ColumnMappings.Add("c_spare1", "c_spare1")
            tableMapping.ColumnMappings.Add("c_spare2", "c_spare2")
            tableMapping.ColumnMappings.Add("c_spare3", "c_spare3")
            tableMapping.ColumnMappings.Add("c_spare4", "c_spare4")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Details] WHERE (([c_keyid] = @Original_c_keyid))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_keyid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Details] ([c_keyid], [c_invno], [c_warehouse], [c_custno], [c"& _ 
                "_shipno], [c_itemno], [c_descrip], [c_qtyord], [c_qtyship], [c_qtyback], [c_chop"& _ 
                "size], [c_aloc], [c_aloc2], [c_aloc3], [c_location], [c_usage], [c_ship], [c_foo"& _ 
                "tage], [c_footage2], [c_discamt], [c_disc], [c_uom], [c_class], [c_type], [c_typ"& _ 
                "esale], [c_typeorder], [c_statcode], [c_left1], [c_left2], [c_left3], [c_right1]"& _ 
                ", [c_right2], [c_right3], [c_runitprice], [c_funitprice], [c_totprice], [c_subto"& _ 
                "tal], [c_sltax], [c_totsale], [c_salestax], [c_sttax], [c_cttax], [c_cytax], [c_"& _ 
                "taxable], [c_wholesale], [c_dterequire], [c_dteship], [c_discdep], [c_comt1], [c"& _ 
                "_comt2], [c_comt3], [c_shipfrom], [c_cost], [c_discounton], [c_discid1], [c_disc"& _ 
                "id2], [c_discid3], [c_discid4], [c_discid5], [c_discid6], [c_aprice1], [c_aprice"& _ 
                "2], [c_aprice3], [c_aprice4], [c_aprice5], [c_aqty1], [c_aqty2], [c_aqty3], [c_a"& _ 
                "qty4], [c_aqty5], [c_altqty], [c_altid], [c_outsidecut], [c_sortlock], [c_sortke"& _ 
                "y], [c_itemkey], [c_done], [c_done2], [c_addon], [c_invtkeyid], [c_spare1], [c_s"& _ 
                "pare2], [c_spare3], [c_spare4]) VALUES (@c_keyid, @c_invno, @c_warehouse, @c_cus"& _ 
                "tno, @c_shipno, @c_itemno, @c_descrip, @c_qtyord, @c_qtyship, @c_qtyback, @c_cho"& _ 
                "psize, @c_aloc, @c_aloc2, @c_aloc3, @c_location, @c_usage, @c_ship, @c_footage, "& _ 
                "@c_footage2, @c_discamt, @c_disc, @c_uom, @c_class, @c_type, @c_typesale, @c_typ"& _ 
                "eorder, @c_statcode, @c_left1, @c_left2, @c_left3, @c_right1, @c_right2, @c_righ"& _ 
                "t3, @c_runitprice, @c_funitprice, @c_totprice, @c_subtotal, @c_sltax, @c_totsale"& _ 
                ", @c_salestax, @c_sttax, @c_cttax, @c_cytax, @c_taxable, @c_wholesale, @c_dtereq"& _ 
                "uire, @c_dteship, @c_discdep, @c_comt1, @c_comt2, @c_comt3, @c_shipfrom, @c_cost"& _ 
                ", @c_discounton, @c_discid1, @c_discid2, @c_discid3, @c_discid4, @c_discid5, @c_"& _ 
                "discid6, @c_aprice1, @c_aprice2, @c_aprice3, @c_aprice4, @c_aprice5, @c_aqty1, @"& _ 
                "c_aqty2, @c_aqty3, @c_aqty4, @c_aqty5, @c_altqty, @c_altid, @c_outsidecut, @c_so"& _ 
                "rtlock, @c_sortkey, @c_itemkey, @c_done, @c_done2, @c_addon, @c_invtkeyid, @c_sp"& _ 
                "are1, @c_spare2, @c_spare3, @c_spare4);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM Details WHERE (c_keyid = @c_keyid)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_keyid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_itemno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_itemno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_descrip", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_descrip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_qtyord", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_qtyord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_qtyship", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_qtyship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_qtyback", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_qtyback", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_chopsize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_chopsize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aloc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_aloc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aloc2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_aloc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aloc3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_aloc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_location", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_location", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usage", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_usage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ship", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_ship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_footage", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_footage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_footage2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_footage2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_discamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_disc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_disc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_uom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_uom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_class", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_class", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_type", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typesale", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typesale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typeorder", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typeorder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_left1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_left1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_left2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_left2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_left3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_left3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_right1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_right1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_right2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_right2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_right3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_right3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_runitprice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_runitprice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_funitprice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_funitprice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totprice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totprice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_subtotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_subtotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sltax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sltax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totsale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totsale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_salestax", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_salestax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cytax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cytax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxable", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_taxable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_wholesale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_wholesale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dterequire", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dterequire", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discdep", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discdep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt2", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt3", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipfrom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipfrom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cost", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discounton", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discounton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid2", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid3", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid4", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid6", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty5", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_altqty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_altqty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_altid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_altid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_outsidecut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_outsidecut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sortlock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_sortlock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sortkey", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_sortkey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_itemkey", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_itemkey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_done", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_done", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_done2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_done2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_addon", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_addon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invtkeyid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invtkeyid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_spare3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_spare4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Details] SET [c_keyid] = @c_keyid, [c_invno] = @c_invno, [c_wareho"& _ 
                "use] = @c_warehouse, [c_custno] = @c_custno, [c_shipno] = @c_shipno, [c_itemno] "& _ 
                "= @c_itemno, [c_descrip] = @c_descrip, [c_qtyord] = @c_qtyord, [c_qtyship] = @c_"& _ 
                "qtyship, [c_qtyback] = @c_qtyback, [c_chopsize] = @c_chopsize, [c_aloc] = @c_alo"& _ 
                "c, [c_aloc2] = @c_aloc2, [c_aloc3] = @c_aloc3, [c_location] = @c_location, [c_us"& _ 
                "age] = @c_usage, [c_ship] = @c_ship, [c_footage] = @c_footage, [c_footage2] = @c"& _ 
                "_footage2, [c_discamt] = @c_discamt, [c_disc] = @c_disc, [c_uom] = @c_uom, [c_cl"& _ 
                "ass] = @c_class, [c_type] = @c_type, [c_typesale] = @c_typesale, [c_typeorder] ="& _ 
                " @c_typeorder, [c_statcode] = @c_statcode, [c_left1] = @c_left1, [c_left2] = @c_"& _ 
                "left2, [c_left3] = @c_left3, [c_right1] = @c_right1, [c_right2] = @c_right2, [c_"& _ 
                "right3] = @c_right3, [c_runitprice] = @c_runitprice, [c_funitprice] = @c_funitpr"& _ 
                "ice, [c_totprice] = @c_totprice, [c_subtotal] = @c_subtotal, [c_sltax] = @c_slta"& _ 
                "x, [c_totsale] = @c_totsale, [c_salestax] = @c_salestax, [c_sttax] = @c_sttax, ["& _ 
                "c_cttax] = @c_cttax, [c_cytax] = @c_cytax, [c_taxable] = @c_taxable, [c_wholesal"& _ 
                "e] = @c_wholesale, [c_dterequire] = @c_dterequire, [c_dteship] = @c_dteship, [c_"& _ 
                "discdep] = @c_discdep, [c_comt1] = @c_comt1, [c_comt2] = @c_comt2, [c_comt3] = @"& _ 
                "c_comt3, [c_shipfrom] = @c_shipfrom, [c_cost] = @c_cost, [c_discounton] = @c_dis"& _ 
                "counton, [c_discid1] = @c_discid1, [c_discid2] = @c_discid2, [c_discid3] = @c_di"& _ 
                "scid3, [c_discid4] = @c_discid4, [c_discid5] = @c_discid5, [c_discid6] = @c_disc"& _ 
                "id6, [c_aprice1] = @c_aprice1, [c_aprice2] = @c_aprice2, [c_aprice3] = @c_aprice"& _ 
                "3, [c_aprice4] = @c_aprice4, [c_aprice5] = @c_aprice5, [c_aqty1] = @c_aqty1, [c_"& _ 
                "aqty2] = @c_aqty2, [c_aqty3] = @c_aqty3, [c_aqty4] = @c_aqty4, [c_aqty5] = @c_aq"& _ 
                "ty5, [c_altqty] = @c_altqty, [c_altid] = @c_altid, [c_outsidecut] = @c_outsidecu"& _ 
                "t, [c_sortlock] = @c_sortlock, [c_sortkey] = @c_sortkey, [c_itemkey] = @c_itemke"& _ 
                "y, [c_done] = @c_done, [c_done2] = @c_done2, [c_addon] = @c_addon, [c_invtkeyid]"& _ 
                " = @c_invtkeyid, [c_spare1] = @c_spare1, [c_spare2] = @c_spare2, [c_spare3] = @c"& _ 
                "_spare3, [c_spare4] = @c_spare4 WHERE (([c_keyid] = @Original_c_keyid));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM Details WHERE (c_keyid = @c_keyid)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_keyid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_itemno", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_itemno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_descrip", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_descrip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_qtyord", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_qtyord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_qtyship", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_qtyship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_qtyback", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_qtyback", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_chopsize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_chopsize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aloc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_aloc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aloc2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_aloc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aloc3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_aloc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_location", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_location", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_usage", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_usage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_ship", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_ship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_footage", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_footage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_footage2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_footage2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discamt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_discamt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_disc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_disc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_uom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_uom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_class", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_class", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_type", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typesale", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typesale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_typeorder", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_typeorder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_left1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_left1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_left2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_left2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_left3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_left3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_right1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_right1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_right2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_right2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_right3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_right3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_runitprice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_runitprice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_funitprice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_funitprice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totprice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totprice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_subtotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_subtotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sltax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sltax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_totsale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_totsale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_salestax", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_salestax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_sttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cttax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cttax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cytax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cytax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_taxable", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_taxable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_wholesale", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_wholesale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dterequire", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dterequire", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discdep", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discdep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt2", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_comt3", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_comt3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipfrom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipfrom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_cost", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discounton", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discounton", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid2", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid3", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid4", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_discid6", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_discid6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aprice5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_aprice5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_aqty5", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_aqty5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_altqty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "c_altqty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_altid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_altid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_outsidecut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_outsidecut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sortlock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_sortlock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_sortkey", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_sortkey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_itemkey", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_itemkey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_done", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_done", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_done2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_done2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_addon", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_addon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invtkeyid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invtkeyid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_spare2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_spare3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_spare4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 2, "c_spare4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_c_keyid", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_keyid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(16) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_invno = @c_invno) AND (c_addon = @c_addon)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_addon", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_addon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_invtkeyid = @c_invtkeyid) AND (c_statcode = @c_statco"& _ 
                "de)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invtkeyid", Global.System.Data.SqlDbType.NChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invtkeyid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_custno = @c_custno)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_invno = @c_invno)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_invno = @c_invno) ORDER BY c_sortkey"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_itemno = @c_itemno) AND (c_statcode = @c_statcode)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_itemno", Global.System.Data.SqlDbType.NChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "c_itemno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_statcode = @c_statcode) AND (c_dteship >= @c_dteship)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE ((c_custno = @c_custno) OR (c_shipno = @c_custno)) AND ("& _ 
                "c_statcode = @c_statcode) AND (c_dteship >= @c_dteship)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_custno", Global.System.Data.SqlDbType.NChar, 6, Global.System.Data.ParameterDirection.Input, 0, 0, "c_custno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_statcode = @c_statcode) AND (c_dteship < @c_dteship)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_dteship", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_dteship", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_invtkeyid = @c_invtkeyid) AND (c_statcode = @c_statco"& _ 
                "de)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invtkeyid", Global.System.Data.SqlDbType.NChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invtkeyid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_warehouse = @c_warehouse) AND (c_statcode = @c_statco"& _ 
                "de)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_statcode = @c_statcode)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_itemno = @c_itemno)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_itemno", Global.System.Data.SqlDbType.NChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "c_itemno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_warehouse = @c_warehouse) AND (c_done = @c_done)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_done", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_done", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE ((c_warehouse = @c_warehouse) AND (c_done = @c_done)) OR"& _ 
                " ((c_shipfrom LIKE @c_shipfrom) AND (c_done2 = @c_done2))"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_warehouse", Global.System.Data.SqlDbType.NChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "c_warehouse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_done", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_done", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_done2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "c_done2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_shipfrom", Global.System.Data.SqlDbType.NChar, 65, Global.System.Data.ParameterDirection.Input, 0, 0, "c_shipfrom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c"& _ 
                "_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location,"& _ 
                " c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_ty"& _ 
                "pe, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_"& _ 
                "right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c"& _ 
                "_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dtere"& _ 
                "quire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_di"& _ 
                "scounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_ap"& _ 
                "rice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_"& _ 
                "aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemke"& _ 
                "y, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4"& _ 
                " FROM dbo.Details WHERE (c_invno = @c_invno) AND (c_statcode = @c_statcode)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_invno", Global.System.Data.SqlDbType.NChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "c_invno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@c_statcode", Global.System.Data.SqlDbType.NChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "c_statcode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As OrdersDataSet.DetailsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As OrdersDataSet.DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As OrdersDataSet.DetailsDataTable = New OrdersDataSet.DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAddOn(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_invno As String, ByVal c_addon As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (c_invno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_invno,String)
            End If
            If (c_addon Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_addon,String)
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
        Public Overloads Overridable Function FillByAlocSet(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_invtkeyid As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (c_invtkeyid Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_invtkeyid,String)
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
        Public Overloads Overridable Function FillByCustNo(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_custno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (c_custno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_custno,String)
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
        Public Overloads Overridable Function FillByInvNo(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_invno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
        Public Overloads Overridable Function FillByInvNoSortKey(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_invno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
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
        Public Overloads Overridable Function FillByItemNo(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_itemno As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (c_itemno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_itemno,String)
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
        Public Overloads Overridable Function FillByPostDate(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_statcode As String, ByVal c_dteship As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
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
        Public Overloads Overridable Function FillByPostShipNo(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_custno As String, ByVal c_statcode As String, ByVal c_dteship As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (c_custno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_custno,String)
            End If
            If (c_statcode Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_statcode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(c_dteship,Date)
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
        Public Overloads Overridable Function FillByPurgeDate(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_statcode As String, ByVal c_dteship As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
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
        Public Overloads Overridable Function FillByRebuildPrd(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_invtkeyid As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (c_invtkeyid Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_invtkeyid,String)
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
        Public Overloads Overridable Function FillByStatCode(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_warehouse As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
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
        Public Overloads Overridable Function FillByStatOnly(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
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
        Public Overloads Overridable Function FillBySubItemNo(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_itemno As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (c_itemno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_itemno,String)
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
        Public Overloads Overridable Function FillByWIP1(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_warehouse As String, ByVal c_done As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (c_warehouse Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_warehouse,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_done,Boolean)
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
        Public Overloads Overridable Function FillByWIP2(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_warehouse As String, ByVal c_done As Boolean, ByVal c_done2 As Boolean, ByVal c_shipfrom As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (c_warehouse Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_warehouse,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(c_done,Boolean)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(c_done2,Boolean)
            If (c_shipfrom Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(c_shipfrom,String)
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
        Public Overloads Overridable Function FillByWIP4(ByVal dataTable As OrdersDataSet.DetailsDataTable, ByVal c_invno As String, ByVal c_statcode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (c_invno Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(c_invno,String)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As OrdersDataSet.DetailsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As OrdersDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Details")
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
