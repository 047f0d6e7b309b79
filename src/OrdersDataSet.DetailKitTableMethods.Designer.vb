Partial Public Class OrdersDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailKitDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailKitRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailKitDataTable = CType(MyBase.Clone,DetailKitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailKitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_invno = MyBase.Columns("c_invno")
            Me.columnc_warehouse = MyBase.Columns("c_warehouse")
            Me.columnc_custno = MyBase.Columns("c_custno")
            Me.columnc_shipno = MyBase.Columns("c_shipno")
            Me.columnc_itemno = MyBase.Columns("c_itemno")
            Me.columnc_descrip = MyBase.Columns("c_descrip")
            Me.columnc_qtyord = MyBase.Columns("c_qtyord")
            Me.columnc_qtyship = MyBase.Columns("c_qtyship")
            Me.columnc_qtyback = MyBase.Columns("c_qtyback")
            Me.columnc_chopsize = MyBase.Columns("c_chopsize")
            Me.columnc_aloc = MyBase.Columns("c_aloc")
            Me.columnc_aloc2 = MyBase.Columns("c_aloc2")
            Me.columnc_aloc3 = MyBase.Columns("c_aloc3")
            Me.columnc_location = MyBase.Columns("c_location")
            Me.columnc_usage = MyBase.Columns("c_usage")
            Me.columnc_ship = MyBase.Columns("c_ship")
            Me.columnc_footage = MyBase.Columns("c_footage")
            Me.columnc_footage2 = MyBase.Columns("c_footage2")
            Me.columnc_discamt = MyBase.Columns("c_discamt")
            Me.columnc_disc = MyBase.Columns("c_disc")
            Me.columnc_uom = MyBase.Columns("c_uom")
            Me.columnc_class = MyBase.Columns("c_class")
            Me.columnc_type = MyBase.Columns("c_type")
            Me.columnc_typesale = MyBase.Columns("c_typesale")
            Me.columnc_typeorder = MyBase.Columns("c_typeorder")
            Me.columnc_statcode = MyBase.Columns("c_statcode")
            Me.columnc_left1 = MyBase.Columns("c_left1")
            Me.columnc_left2 = MyBase.Columns("c_left2")
            Me.columnc_left3 = MyBase.Columns("c_left3")
            Me.columnc_right1 = MyBase.Columns("c_right1")
            Me.columnc_right2 = MyBase.Columns("c_right2")
            Me.columnc_right3 = MyBase.Columns("c_right3")
            Me.columnc_runitprice = MyBase.Columns("c_runitprice")
            Me.columnc_funitprice = MyBase.Columns("c_funitprice")
            Me.columnc_totprice = MyBase.Columns("c_totprice")
            Me.columnc_subtotal = MyBase.Columns("c_subtotal")
            Me.columnc_sltax = MyBase.Columns("c_sltax")
            Me.columnc_totsale = MyBase.Columns("c_totsale")
            Me.columnc_salestax = MyBase.Columns("c_salestax")
            Me.columnc_sttax = MyBase.Columns("c_sttax")
            Me.columnc_cttax = MyBase.Columns("c_cttax")
            Me.columnc_cytax = MyBase.Columns("c_cytax")
            Me.columnc_taxable = MyBase.Columns("c_taxable")
            Me.columnc_wholesale = MyBase.Columns("c_wholesale")
            Me.columnc_dterequire = MyBase.Columns("c_dterequire")
            Me.columnc_dteship = MyBase.Columns("c_dteship")
            Me.columnc_discdep = MyBase.Columns("c_discdep")
            Me.columnc_comt1 = MyBase.Columns("c_comt1")
            Me.columnc_comt2 = MyBase.Columns("c_comt2")
            Me.columnc_comt3 = MyBase.Columns("c_comt3")
            Me.columnc_shipfrom = MyBase.Columns("c_shipfrom")
            Me.columnc_cost = MyBase.Columns("c_cost")
            Me.columnc_discounton = MyBase.Columns("c_discounton")
            Me.columnc_discid1 = MyBase.Columns("c_discid1")
            Me.columnc_discid2 = MyBase.Columns("c_discid2")
            Me.columnc_discid3 = MyBase.Columns("c_discid3")
            Me.columnc_discid4 = MyBase.Columns("c_discid4")
            Me.columnc_discid5 = MyBase.Columns("c_discid5")
            Me.columnc_discid6 = MyBase.Columns("c_discid6")
            Me.columnc_aprice1 = MyBase.Columns("c_aprice1")
            Me.columnc_aprice2 = MyBase.Columns("c_aprice2")
            Me.columnc_aprice3 = MyBase.Columns("c_aprice3")
            Me.columnc_aprice4 = MyBase.Columns("c_aprice4")
            Me.columnc_aprice5 = MyBase.Columns("c_aprice5")
            Me.columnc_aqty1 = MyBase.Columns("c_aqty1")
            Me.columnc_aqty2 = MyBase.Columns("c_aqty2")
            Me.columnc_aqty3 = MyBase.Columns("c_aqty3")
            Me.columnc_aqty4 = MyBase.Columns("c_aqty4")
            Me.columnc_aqty5 = MyBase.Columns("c_aqty5")
            Me.columnc_altqty = MyBase.Columns("c_altqty")
            Me.columnc_altid = MyBase.Columns("c_altid")
            Me.columnc_outsidecut = MyBase.Columns("c_outsidecut")
            Me.columnc_sortlock = MyBase.Columns("c_sortlock")
            Me.columnc_sortkey = MyBase.Columns("c_sortkey")
            Me.columnc_itemkey = MyBase.Columns("c_itemkey")
            Me.columnc_done = MyBase.Columns("c_done")
            Me.columnc_done2 = MyBase.Columns("c_done2")
            Me.columnc_addon = MyBase.Columns("c_addon")
            Me.columnc_invtkeyid = MyBase.Columns("c_invtkeyid")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_invno = New Global.System.Data.DataColumn("c_invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_invno)
            Me.columnc_warehouse = New Global.System.Data.DataColumn("c_warehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_warehouse)
            Me.columnc_custno = New Global.System.Data.DataColumn("c_custno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_custno)
            Me.columnc_shipno = New Global.System.Data.DataColumn("c_shipno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipno)
            Me.columnc_itemno = New Global.System.Data.DataColumn("c_itemno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_itemno)
            Me.columnc_descrip = New Global.System.Data.DataColumn("c_descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_descrip)
            Me.columnc_qtyord = New Global.System.Data.DataColumn("c_qtyord", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_qtyord)
            Me.columnc_qtyship = New Global.System.Data.DataColumn("c_qtyship", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_qtyship)
            Me.columnc_qtyback = New Global.System.Data.DataColumn("c_qtyback", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_qtyback)
            Me.columnc_chopsize = New Global.System.Data.DataColumn("c_chopsize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_chopsize)
            Me.columnc_aloc = New Global.System.Data.DataColumn("c_aloc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aloc)
            Me.columnc_aloc2 = New Global.System.Data.DataColumn("c_aloc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aloc2)
            Me.columnc_aloc3 = New Global.System.Data.DataColumn("c_aloc3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aloc3)
            Me.columnc_location = New Global.System.Data.DataColumn("c_location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_location)
            Me.columnc_usage = New Global.System.Data.DataColumn("c_usage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_usage)
            Me.columnc_ship = New Global.System.Data.DataColumn("c_ship", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ship)
            Me.columnc_footage = New Global.System.Data.DataColumn("c_footage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_footage)
            Me.columnc_footage2 = New Global.System.Data.DataColumn("c_footage2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_footage2)
            Me.columnc_discamt = New Global.System.Data.DataColumn("c_discamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discamt)
            Me.columnc_disc = New Global.System.Data.DataColumn("c_disc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_disc)
            Me.columnc_uom = New Global.System.Data.DataColumn("c_uom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_uom)
            Me.columnc_class = New Global.System.Data.DataColumn("c_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_class)
            Me.columnc_type = New Global.System.Data.DataColumn("c_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type)
            Me.columnc_typesale = New Global.System.Data.DataColumn("c_typesale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typesale)
            Me.columnc_typeorder = New Global.System.Data.DataColumn("c_typeorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typeorder)
            Me.columnc_statcode = New Global.System.Data.DataColumn("c_statcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_statcode)
            Me.columnc_left1 = New Global.System.Data.DataColumn("c_left1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_left1)
            Me.columnc_left2 = New Global.System.Data.DataColumn("c_left2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_left2)
            Me.columnc_left3 = New Global.System.Data.DataColumn("c_left3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_left3)
            Me.columnc_right1 = New Global.System.Data.DataColumn("c_right1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_right1)
            Me.columnc_right2 = New Global.System.Data.DataColumn("c_right2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_right2)
            Me.columnc_right3 = New Global.System.Data.DataColumn("c_right3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_right3)
            Me.columnc_runitprice = New Global.System.Data.DataColumn("c_runitprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_runitprice)
            Me.columnc_funitprice = New Global.System.Data.DataColumn("c_funitprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_funitprice)
            Me.columnc_totprice = New Global.System.Data.DataColumn("c_totprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_totprice)
            Me.columnc_subtotal = New Global.System.Data.DataColumn("c_subtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_subtotal)
            Me.columnc_sltax = New Global.System.Data.DataColumn("c_sltax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sltax)
            Me.columnc_totsale = New Global.System.Data.DataColumn("c_totsale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_totsale)
            Me.columnc_salestax = New Global.System.Data.DataColumn("c_salestax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_salestax)
            Me.columnc_sttax = New Global.System.Data.DataColumn("c_sttax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sttax)
            Me.columnc_cttax = New Global.System.Data.DataColumn("c_cttax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cttax)
            Me.columnc_cytax = New Global.System.Data.DataColumn("c_cytax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cytax)
            Me.columnc_taxable = New Global.System.Data.DataColumn("c_taxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxable)
            Me.columnc_wholesale = New Global.System.Data.DataColumn("c_wholesale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_wholesale)
            Me.columnc_dterequire = New Global.System.Data.DataColumn("c_dterequire", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dterequire)
            Me.columnc_dteship = New Global.System.Data.DataColumn("c_dteship", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteship)
            Me.columnc_discdep = New Global.System.Data.DataColumn("c_discdep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discdep)
            Me.columnc_comt1 = New Global.System.Data.DataColumn("c_comt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt1)
            Me.columnc_comt2 = New Global.System.Data.DataColumn("c_comt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt2)
            Me.columnc_comt3 = New Global.System.Data.DataColumn("c_comt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt3)
            Me.columnc_shipfrom = New Global.System.Data.DataColumn("c_shipfrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipfrom)
            Me.columnc_cost = New Global.System.Data.DataColumn("c_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cost)
            Me.columnc_discounton = New Global.System.Data.DataColumn("c_discounton", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discounton)
            Me.columnc_discid1 = New Global.System.Data.DataColumn("c_discid1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discid1)
            Me.columnc_discid2 = New Global.System.Data.DataColumn("c_discid2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discid2)
            Me.columnc_discid3 = New Global.System.Data.DataColumn("c_discid3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discid3)
            Me.columnc_discid4 = New Global.System.Data.DataColumn("c_discid4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discid4)
            Me.columnc_discid5 = New Global.System.Data.DataColumn("c_discid5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discid5)
            Me.columnc_discid6 = New Global.System.Data.DataColumn("c_discid6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discid6)
            Me.columnc_aprice1 = New Global.System.Data.DataColumn("c_aprice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aprice1)
            Me.columnc_aprice2 = New Global.System.Data.DataColumn("c_aprice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aprice2)
            Me.columnc_aprice3 = New Global.System.Data.DataColumn("c_aprice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aprice3)
            Me.columnc_aprice4 = New Global.System.Data.DataColumn("c_aprice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aprice4)
            Me.columnc_aprice5 = New Global.System.Data.DataColumn("c_aprice5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aprice5)
            Me.columnc_aqty1 = New Global.System.Data.DataColumn("c_aqty1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aqty1)
            Me.columnc_aqty2 = New Global.System.Data.DataColumn("c_aqty2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aqty2)
            Me.columnc_aqty3 = New Global.System.Data.DataColumn("c_aqty3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aqty3)
            Me.columnc_aqty4 = New Global.System.Data.DataColumn("c_aqty4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aqty4)
            Me.columnc_aqty5 = New Global.System.Data.DataColumn("c_aqty5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_aqty5)
            Me.columnc_altqty = New Global.System.Data.DataColumn("c_altqty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altqty)
            Me.columnc_altid = New Global.System.Data.DataColumn("c_altid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altid)
            Me.columnc_outsidecut = New Global.System.Data.DataColumn("c_outsidecut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_outsidecut)
            Me.columnc_sortlock = New Global.System.Data.DataColumn("c_sortlock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sortlock)
            Me.columnc_sortkey = New Global.System.Data.DataColumn("c_sortkey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sortkey)
            Me.columnc_itemkey = New Global.System.Data.DataColumn("c_itemkey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_itemkey)
            Me.columnc_done = New Global.System.Data.DataColumn("c_done", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_done)
            Me.columnc_done2 = New Global.System.Data.DataColumn("c_done2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_done2)
            Me.columnc_addon = New Global.System.Data.DataColumn("c_addon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addon)
            Me.columnc_invtkeyid = New Global.System.Data.DataColumn("c_invtkeyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_invtkeyid)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_spare2 = New Global.System.Data.DataColumn("c_spare2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare2)
            Me.columnc_spare3 = New Global.System.Data.DataColumn("c_spare3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare3)
            Me.columnc_spare4 = New Global.System.Data.DataColumn("c_spare4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 12
            Me.columnc_invno.MaxLength = 8
            Me.columnc_warehouse.MaxLength = 3
            Me.columnc_custno.MaxLength = 6
            Me.columnc_shipno.MaxLength = 6
            Me.columnc_itemno.MaxLength = 15
            Me.columnc_descrip.MaxLength = 50
            Me.columnc_chopsize.MaxLength = 25
            Me.columnc_location.MaxLength = 5
            Me.columnc_uom.MaxLength = 30
            Me.columnc_class.MaxLength = 30
            Me.columnc_type.MaxLength = 30
            Me.columnc_typesale.MaxLength = 30
            Me.columnc_typeorder.MaxLength = 1
            Me.columnc_statcode.MaxLength = 1
            Me.columnc_discdep.MaxLength = 10
            Me.columnc_comt1.MaxLength = 65
            Me.columnc_comt2.MaxLength = 65
            Me.columnc_comt3.MaxLength = 65
            Me.columnc_shipfrom.MaxLength = 65
            Me.columnc_discid1.MaxLength = 1
            Me.columnc_discid2.MaxLength = 1
            Me.columnc_discid3.MaxLength = 72
            Me.columnc_discid4.MaxLength = 1
            Me.columnc_discid6.MaxLength = 1
            Me.columnc_altid.MaxLength = 1
            Me.columnc_sortkey.MaxLength = 35
            Me.columnc_itemkey.MaxLength = 15
            Me.columnc_addon.MaxLength = 1
            Me.columnc_invtkeyid.MaxLength = 30
            Me.columnc_spare1.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewDetailKitRow() As DetailKitRow
            Return CType(Me.NewRow,DetailKitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailKitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailKitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetailKitRowChangedEvent) Is Nothing) Then
                RaiseEvent DetailKitRowChanged(Me, New DetailKitRowChangeEvent(CType(e.Row,DetailKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetailKitRowChangingEvent) Is Nothing) Then
                RaiseEvent DetailKitRowChanging(Me, New DetailKitRowChangeEvent(CType(e.Row,DetailKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetailKitRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetailKitRowDeleted(Me, New DetailKitRowChangeEvent(CType(e.Row,DetailKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DetailKitRowDeletingEvent) Is Nothing) Then
                RaiseEvent DetailKitRowDeleting(Me, New DetailKitRowChangeEvent(CType(e.Row,DetailKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveDetailKitRow(ByVal row As DetailKitRow)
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
            attribute2.FixedValue = "DetailKitDataTable"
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
    
End Class
