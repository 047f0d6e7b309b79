Option Strict Off
Option Explicit On

Partial Public Class OrdersDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_invno = New Global.System.Data.DataColumn("c_invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_invno)
            Me.columnc_company = New Global.System.Data.DataColumn("c_company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_company)
            Me.columnc_address = New Global.System.Data.DataColumn("c_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_address)
            Me.columnc_warehouse = New Global.System.Data.DataColumn("c_warehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_warehouse)
            Me.columnc_custno = New Global.System.Data.DataColumn("c_custno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_custno)
            Me.columnc_shipno = New Global.System.Data.DataColumn("c_shipno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipno)
            Me.columnc_terms = New Global.System.Data.DataColumn("c_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terms)
            Me.columnc_totsale = New Global.System.Data.DataColumn("c_totsale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_totsale)
            Me.columnc_ibal = New Global.System.Data.DataColumn("c_ibal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ibal)
            Me.columnc_colamt = New Global.System.Data.DataColumn("c_colamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_colamt)
            Me.columnc_discbal = New Global.System.Data.DataColumn("c_discbal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discbal)
            Me.columnc_discamt = New Global.System.Data.DataColumn("c_discamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discamt)
            Me.columnc_sttax = New Global.System.Data.DataColumn("c_sttax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sttax)
            Me.columnc_cttax = New Global.System.Data.DataColumn("c_cttax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cttax)
            Me.columnc_cytax = New Global.System.Data.DataColumn("c_cytax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cytax)
            Me.columnc_subtotal = New Global.System.Data.DataColumn("c_subtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_subtotal)
            Me.columnc_shipamt = New Global.System.Data.DataColumn("c_shipamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipamt)
            Me.columnc_sltax = New Global.System.Data.DataColumn("c_sltax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sltax)
            Me.columnc_ups1 = New Global.System.Data.DataColumn("c_ups1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups1)
            Me.columnc_ups2 = New Global.System.Data.DataColumn("c_ups2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups2)
            Me.columnc_ups3 = New Global.System.Data.DataColumn("c_ups3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups3)
            Me.columnc_ups4 = New Global.System.Data.DataColumn("c_ups4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups4)
            Me.columnc_ups5 = New Global.System.Data.DataColumn("c_ups5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups5)
            Me.columnc_taxable = New Global.System.Data.DataColumn("c_taxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxable)
            Me.columnc_wholesale = New Global.System.Data.DataColumn("c_wholesale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_wholesale)
            Me.columnc_terrcode = New Global.System.Data.DataColumn("c_terrcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terrcode)
            Me.columnc_taxcode = New Global.System.Data.DataColumn("c_taxcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxcode)
            Me.columnc_shipvia = New Global.System.Data.DataColumn("c_shipvia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipvia)
            Me.columnc_dteadded = New Global.System.Data.DataColumn("c_dteadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteadded)
            Me.columnc_dteupdated = New Global.System.Data.DataColumn("c_dteupdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteupdated)
            Me.columnc_dteclosed = New Global.System.Data.DataColumn("c_dteclosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteclosed)
            Me.columnc_dteconfirm = New Global.System.Data.DataColumn("c_dteconfirm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteconfirm)
            Me.columnc_dteship = New Global.System.Data.DataColumn("c_dteship", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteship)
            Me.columnc_dterequire = New Global.System.Data.DataColumn("c_dterequire", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dterequire)
            Me.columnc_dtedue = New Global.System.Data.DataColumn("c_dtedue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtedue)
            Me.columnc_ponum = New Global.System.Data.DataColumn("c_ponum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ponum)
            Me.columnc_addon = New Global.System.Data.DataColumn("c_addon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addon)
            Me.columnc_cashdisc = New Global.System.Data.DataColumn("c_cashdisc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cashdisc)
            Me.columnc_shipping = New Global.System.Data.DataColumn("c_shipping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipping)
            Me.columnc_salestax = New Global.System.Data.DataColumn("c_salestax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_salestax)
            Me.columnc_taxitem = New Global.System.Data.DataColumn("c_taxitem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxitem)
            Me.columnc_typeorder = New Global.System.Data.DataColumn("c_typeorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typeorder)
            Me.columnc_statcode = New Global.System.Data.DataColumn("c_statcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_statcode)
            Me.columnc_cardid = New Global.System.Data.DataColumn("c_cardid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cardid)
            Me.columnc_convquote = New Global.System.Data.DataColumn("c_convquote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_convquote)
            Me.columnc_comt1 = New Global.System.Data.DataColumn("c_comt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt1)
            Me.columnc_comt2 = New Global.System.Data.DataColumn("c_comt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt2)
            Me.columnc_comt3 = New Global.System.Data.DataColumn("c_comt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt3)
            Me.columnc_orderfrom = New Global.System.Data.DataColumn("c_orderfrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_orderfrom)
            Me.columnc_route = New Global.System.Data.DataColumn("c_route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route)
            Me.columnc_arcode = New Global.System.Data.DataColumn("c_arcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_arcode)
            Me.columnc_discdays = New Global.System.Data.DataColumn("c_discdays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discdays)
            Me.columnc_closed = New Global.System.Data.DataColumn("c_closed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_closed)
            Me.columnc_userct = New Global.System.Data.DataColumn("c_userct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_userct)
            Me.columnc_usercf = New Global.System.Data.DataColumn("c_usercf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_usercf)
            Me.columnc_usersp = New Global.System.Data.DataColumn("c_usersp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_usersp)
            Me.columnc_usered = New Global.System.Data.DataColumn("c_usered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_usered)
            Me.columnc_deptcode = New Global.System.Data.DataColumn("c_deptcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_deptcode)
            Me.columnc_mapcode = New Global.System.Data.DataColumn("c_mapcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mapcode)
            Me.columnc_cost = New Global.System.Data.DataColumn("c_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cost)
            Me.columnc_commbase = New Global.System.Data.DataColumn("c_commbase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_commbase)
            Me.columnc_commamt = New Global.System.Data.DataColumn("c_commamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_commamt)
            Me.columnc_inhouse = New Global.System.Data.DataColumn("c_inhouse", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_inhouse)
            Me.columnc_totbalpluscol = New Global.System.Data.DataColumn("c_totbalpluscol", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_totbalpluscol)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_invno}, true))
            Me.columnc_invno.AllowDBNull = false
            Me.columnc_invno.Unique = true
            Me.columnc_invno.MaxLength = 8
            Me.columnc_company.MaxLength = 50
            Me.columnc_address.MaxLength = 100
            Me.columnc_warehouse.MaxLength = 3
            Me.columnc_custno.MaxLength = 6
            Me.columnc_shipno.MaxLength = 6
            Me.columnc_terms.MaxLength = 30
            Me.columnc_terrcode.MaxLength = 3
            Me.columnc_taxcode.MaxLength = 3
            Me.columnc_shipvia.MaxLength = 30
            Me.columnc_ponum.MaxLength = 20
            Me.columnc_addon.MaxLength = 1
            Me.columnc_typeorder.MaxLength = 1
            Me.columnc_statcode.MaxLength = 1
            Me.columnc_cardid.MaxLength = 9
            Me.columnc_comt1.MaxLength = 65
            Me.columnc_comt2.MaxLength = 65
            Me.columnc_comt3.MaxLength = 65
            Me.columnc_orderfrom.MaxLength = 65
            Me.columnc_route.MaxLength = 5
            Me.columnc_arcode.MaxLength = 1
            Me.columnc_closed.MaxLength = 1
            Me.columnc_userct.MaxLength = 3
            Me.columnc_usercf.MaxLength = 3
            Me.columnc_usersp.MaxLength = 3
            Me.columnc_usered.MaxLength = 3
            Me.columnc_deptcode.MaxLength = 3
            Me.columnc_mapcode.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMasterRow() As MasterRow
            Return CType(Me.NewRow,MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MasterRowChangedEvent) Is Nothing) Then
                RaiseEvent MasterRowChanged(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MasterRowChangingEvent) Is Nothing) Then
                RaiseEvent MasterRowChanging(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent MasterRowDeleted(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent MasterRowDeleting(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveMasterRow(ByVal row As MasterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OrdersDataSet = New OrdersDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MasterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PaymentDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaymentRow)
        
        Private columnc_cashid As Global.System.Data.DataColumn
        
        Private columnc_warehouse As Global.System.Data.DataColumn
        
        Private columnc_custno As Global.System.Data.DataColumn
        
        Private columnc_company As Global.System.Data.DataColumn
        
        Private columnc_refno As Global.System.Data.DataColumn
        
        Private columnc_dtepaid As Global.System.Data.DataColumn
        
        Private columnc_amtpaid As Global.System.Data.DataColumn
        
        Private columnc_openbal As Global.System.Data.DataColumn
        
        Private columnc_type As Global.System.Data.DataColumn
        
        Private columnc_note As Global.System.Data.DataColumn
        
        Private columnc_arcode As Global.System.Data.DataColumn
        
        Private columnc_userid As Global.System.Data.DataColumn
        
        Private columnc_cardname As Global.System.Data.DataColumn
        
        Private columnc_cardnumber As Global.System.Data.DataColumn
        
        Private columnc_cardexpdte As Global.System.Data.DataColumn
        
        Private columnc_cardvcode As Global.System.Data.DataColumn
        
        Private columnc_batch As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Payment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_cashidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_cashid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_warehouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_warehouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_custnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_custno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_companyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_company
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_refnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_refno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_dtepaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dtepaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_amtpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_amtpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_openbalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_openbal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_arcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_arcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_useridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_userid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_cardnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_cardname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_cardnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_cardnumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_cardexpdteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_cardexpdte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_cardvcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_cardvcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_batchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_batch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaymentRow
            Get
                Return CType(Me.Rows(index),PaymentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PaymentRowChanging As PaymentRowChangeEventHandler
        
    End Class
    
End Class
