Partial Public Class OrdersDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrintBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrintBatchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddPrintBatchRow( _
                    ByVal c_keyid As String,  _
                    ByVal c_invno As String,  _
                    ByVal c_bcompany As String,  _
                    ByVal c_baddr1 As String,  _
                    ByVal c_baddr2 As String,  _
                    ByVal c_baddr3 As String,  _
                    ByVal c_baddr4 As String,  _
                    ByVal c_scompany As String,  _
                    ByVal c_saddr1 As String,  _
                    ByVal c_saddr2 As String,  _
                    ByVal c_saddr3 As String,  _
                    ByVal c_saddr4 As String,  _
                    ByVal c_phone1 As String,  _
                    ByVal c_phone2 As String,  _
                    ByVal c_warehouse As String,  _
                    ByVal c_custno As String,  _
                    ByVal c_shipno As String,  _
                    ByVal c_terms As String,  _
                    ByVal c_ibalpluscol As Decimal,  _
                    ByVal c_colamt As Decimal,  _
                    ByVal c_discbal As Decimal,  _
                    ByVal c_discamt As Decimal,  _
                    ByVal c_subtotal As Decimal,  _
                    ByVal c_shipamt As Decimal,  _
                    ByVal c_sltax As Decimal,  _
                    ByVal c_ups1 As Decimal,  _
                    ByVal c_ups2 As Decimal,  _
                    ByVal c_ups3 As Decimal,  _
                    ByVal c_ups4 As Decimal,  _
                    ByVal c_ups5 As Decimal,  _
                    ByVal c_terrcode As String,  _
                    ByVal c_taxcode As String,  _
                    ByVal c_shipvia As String,  _
                    ByVal c_dteadded As Date,  _
                    ByVal c_dteship As Date,  _
                    ByVal c_dtedue As Date,  _
                    ByVal c_dtedisc As Date,  _
                    ByVal c_ponum As String,  _
                    ByVal c_typeorder As String,  _
                    ByVal c_comt1 As String,  _
                    ByVal c_comt2 As String,  _
                    ByVal c_comt3 As String,  _
                    ByVal c_contact As String,  _
                    ByVal c_route As String,  _
                    ByVal c_arcode As String,  _
                    ByVal c_userct As String,  _
                    ByVal c_deptcode As String,  _
                    ByVal c_mapcode As String,  _
                    ByVal c_ditemno As String,  _
                    ByVal c_ddescrip As String,  _
                    ByVal c_dqtyord As Decimal,  _
                    ByVal c_dqtyship As Decimal,  _
                    ByVal c_dqtyback As Decimal,  _
                    ByVal c_dchopsize As String,  _
                    ByVal c_dfootage As Decimal,  _
                    ByVal c_dfootage2 As Decimal,  _
                    ByVal c_duom As String,  _
                    ByVal c_dclass As String,  _
                    ByVal c_dtype As String,  _
                    ByVal c_dtypesale As String,  _
                    ByVal c_drunitprice As Decimal,  _
                    ByVal c_dfunitprice As Decimal,  _
                    ByVal c_dtotprice As Decimal,  _
                    ByVal c_dsubtotal As Decimal,  _
                    ByVal c_dcomt1 As String,  _
                    ByVal c_dcomt2 As String,  _
                    ByVal c_dcomt3 As String,  _
                    ByVal c_dshipfrom As String,  _
                    ByVal c_spare1 As String,  _
                    ByVal c_spare2 As Boolean,  _
                    ByVal c_spare3 As Decimal,  _
                    ByVal c_pageid As String,  _
                    ByVal c_groupid As String) As PrintBatchRow
            Dim rowPrintBatchRow As PrintBatchRow = CType(Me.NewRow,PrintBatchRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_invno, c_bcompany, c_baddr1, c_baddr2, c_baddr3, c_baddr4, c_scompany, c_saddr1, c_saddr2, c_saddr3, c_saddr4, c_phone1, c_phone2, c_warehouse, c_custno, c_shipno, c_terms, c_ibalpluscol, c_colamt, c_discbal, c_discamt, c_subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteship, c_dtedue, c_dtedisc, c_ponum, c_typeorder, c_comt1, c_comt2, c_comt3, c_contact, c_route, c_arcode, c_userct, c_deptcode, c_mapcode, c_ditemno, c_ddescrip, c_dqtyord, c_dqtyship, c_dqtyback, c_dchopsize, c_dfootage, c_dfootage2, c_duom, c_dclass, c_dtype, c_dtypesale, c_drunitprice, c_dfunitprice, c_dtotprice, c_dsubtotal, c_dcomt1, c_dcomt2, c_dcomt3, c_dshipfrom, c_spare1, c_spare2, c_spare3, c_pageid, c_groupid}
            rowPrintBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrintBatchRow)
            Return rowPrintBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As PrintBatchRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),PrintBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrintBatchDataTable = CType(MyBase.Clone,PrintBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrintBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_invno = MyBase.Columns("c_invno")
            Me.columnc_bcompany = MyBase.Columns("c_bcompany")
            Me.columnc_baddr1 = MyBase.Columns("c_baddr1")
            Me.columnc_baddr2 = MyBase.Columns("c_baddr2")
            Me.columnc_baddr3 = MyBase.Columns("c_baddr3")
            Me.columnc_baddr4 = MyBase.Columns("c_baddr4")
            Me.columnc_scompany = MyBase.Columns("c_scompany")
            Me.columnc_saddr1 = MyBase.Columns("c_saddr1")
            Me.columnc_saddr2 = MyBase.Columns("c_saddr2")
            Me.columnc_saddr3 = MyBase.Columns("c_saddr3")
            Me.columnc_saddr4 = MyBase.Columns("c_saddr4")
            Me.columnc_phone1 = MyBase.Columns("c_phone1")
            Me.columnc_phone2 = MyBase.Columns("c_phone2")
            Me.columnc_warehouse = MyBase.Columns("c_warehouse")
            Me.columnc_custno = MyBase.Columns("c_custno")
            Me.columnc_shipno = MyBase.Columns("c_shipno")
            Me.columnc_terms = MyBase.Columns("c_terms")
            Me.columnc_ibalpluscol = MyBase.Columns("c_ibalpluscol")
            Me.columnc_colamt = MyBase.Columns("c_colamt")
            Me.columnc_discbal = MyBase.Columns("c_discbal")
            Me.columnc_discamt = MyBase.Columns("c_discamt")
            Me.columnc_subtotal = MyBase.Columns("c_subtotal")
            Me.columnc_shipamt = MyBase.Columns("c_shipamt")
            Me.columnc_sltax = MyBase.Columns("c_sltax")
            Me.columnc_ups1 = MyBase.Columns("c_ups1")
            Me.columnc_ups2 = MyBase.Columns("c_ups2")
            Me.columnc_ups3 = MyBase.Columns("c_ups3")
            Me.columnc_ups4 = MyBase.Columns("c_ups4")
            Me.columnc_ups5 = MyBase.Columns("c_ups5")
            Me.columnc_terrcode = MyBase.Columns("c_terrcode")
            Me.columnc_taxcode = MyBase.Columns("c_taxcode")
            Me.columnc_shipvia = MyBase.Columns("c_shipvia")
            Me.columnc_dteadded = MyBase.Columns("c_dteadded")
            Me.columnc_dteship = MyBase.Columns("c_dteship")
            Me.columnc_dtedue = MyBase.Columns("c_dtedue")
            Me.columnc_dtedisc = MyBase.Columns("c_dtedisc")
            Me.columnc_ponum = MyBase.Columns("c_ponum")
            Me.columnc_typeorder = MyBase.Columns("c_typeorder")
            Me.columnc_comt1 = MyBase.Columns("c_comt1")
            Me.columnc_comt2 = MyBase.Columns("c_comt2")
            Me.columnc_comt3 = MyBase.Columns("c_comt3")
            Me.columnc_contact = MyBase.Columns("c_contact")
            Me.columnc_route = MyBase.Columns("c_route")
            Me.columnc_arcode = MyBase.Columns("c_arcode")
            Me.columnc_userct = MyBase.Columns("c_userct")
            Me.columnc_deptcode = MyBase.Columns("c_deptcode")
            Me.columnc_mapcode = MyBase.Columns("c_mapcode")
            Me.columnc_ditemno = MyBase.Columns("c_ditemno")
            Me.columnc_ddescrip = MyBase.Columns("c_ddescrip")
            Me.columnc_dqtyord = MyBase.Columns("c_dqtyord")
            Me.columnc_dqtyship = MyBase.Columns("c_dqtyship")
            Me.columnc_dqtyback = MyBase.Columns("c_dqtyback")
            Me.columnc_dchopsize = MyBase.Columns("c_dchopsize")
            Me.columnc_dfootage = MyBase.Columns("c_dfootage")
            Me.columnc_dfootage2 = MyBase.Columns("c_dfootage2")
            Me.columnc_duom = MyBase.Columns("c_duom")
            Me.columnc_dclass = MyBase.Columns("c_dclass")
            Me.columnc_dtype = MyBase.Columns("c_dtype")
            Me.columnc_dtypesale = MyBase.Columns("c_dtypesale")
            Me.columnc_drunitprice = MyBase.Columns("c_drunitprice")
            Me.columnc_dfunitprice = MyBase.Columns("c_dfunitprice")
            Me.columnc_dtotprice = MyBase.Columns("c_dtotprice")
            Me.columnc_dsubtotal = MyBase.Columns("c_dsubtotal")
            Me.columnc_dcomt1 = MyBase.Columns("c_dcomt1")
            Me.columnc_dcomt2 = MyBase.Columns("c_dcomt2")
            Me.columnc_dcomt3 = MyBase.Columns("c_dcomt3")
            Me.columnc_dshipfrom = MyBase.Columns("c_dshipfrom")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_pageid = MyBase.Columns("c_pageid")
            Me.columnc_groupid = MyBase.Columns("c_groupid")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_invno = New Global.System.Data.DataColumn("c_invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_invno)
            Me.columnc_bcompany = New Global.System.Data.DataColumn("c_bcompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_bcompany)
            Me.columnc_baddr1 = New Global.System.Data.DataColumn("c_baddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_baddr1)
            Me.columnc_baddr2 = New Global.System.Data.DataColumn("c_baddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_baddr2)
            Me.columnc_baddr3 = New Global.System.Data.DataColumn("c_baddr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_baddr3)
            Me.columnc_baddr4 = New Global.System.Data.DataColumn("c_baddr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_baddr4)
            Me.columnc_scompany = New Global.System.Data.DataColumn("c_scompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_scompany)
            Me.columnc_saddr1 = New Global.System.Data.DataColumn("c_saddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_saddr1)
            Me.columnc_saddr2 = New Global.System.Data.DataColumn("c_saddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_saddr2)
            Me.columnc_saddr3 = New Global.System.Data.DataColumn("c_saddr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_saddr3)
            Me.columnc_saddr4 = New Global.System.Data.DataColumn("c_saddr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_saddr4)
            Me.columnc_phone1 = New Global.System.Data.DataColumn("c_phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_phone1)
            Me.columnc_phone2 = New Global.System.Data.DataColumn("c_phone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_phone2)
            Me.columnc_warehouse = New Global.System.Data.DataColumn("c_warehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_warehouse)
            Me.columnc_custno = New Global.System.Data.DataColumn("c_custno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_custno)
            Me.columnc_shipno = New Global.System.Data.DataColumn("c_shipno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipno)
            Me.columnc_terms = New Global.System.Data.DataColumn("c_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terms)
            Me.columnc_ibalpluscol = New Global.System.Data.DataColumn("c_ibalpluscol", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ibalpluscol)
            Me.columnc_colamt = New Global.System.Data.DataColumn("c_colamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_colamt)
            Me.columnc_discbal = New Global.System.Data.DataColumn("c_discbal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discbal)
            Me.columnc_discamt = New Global.System.Data.DataColumn("c_discamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discamt)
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
            Me.columnc_terrcode = New Global.System.Data.DataColumn("c_terrcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terrcode)
            Me.columnc_taxcode = New Global.System.Data.DataColumn("c_taxcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxcode)
            Me.columnc_shipvia = New Global.System.Data.DataColumn("c_shipvia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipvia)
            Me.columnc_dteadded = New Global.System.Data.DataColumn("c_dteadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteadded)
            Me.columnc_dteship = New Global.System.Data.DataColumn("c_dteship", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteship)
            Me.columnc_dtedue = New Global.System.Data.DataColumn("c_dtedue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtedue)
            Me.columnc_dtedisc = New Global.System.Data.DataColumn("c_dtedisc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtedisc)
            Me.columnc_ponum = New Global.System.Data.DataColumn("c_ponum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ponum)
            Me.columnc_typeorder = New Global.System.Data.DataColumn("c_typeorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typeorder)
            Me.columnc_comt1 = New Global.System.Data.DataColumn("c_comt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt1)
            Me.columnc_comt2 = New Global.System.Data.DataColumn("c_comt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt2)
            Me.columnc_comt3 = New Global.System.Data.DataColumn("c_comt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt3)
            Me.columnc_contact = New Global.System.Data.DataColumn("c_contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_contact)
            Me.columnc_route = New Global.System.Data.DataColumn("c_route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route)
            Me.columnc_arcode = New Global.System.Data.DataColumn("c_arcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_arcode)
            Me.columnc_userct = New Global.System.Data.DataColumn("c_userct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_userct)
            Me.columnc_deptcode = New Global.System.Data.DataColumn("c_deptcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_deptcode)
            Me.columnc_mapcode = New Global.System.Data.DataColumn("c_mapcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mapcode)
            Me.columnc_ditemno = New Global.System.Data.DataColumn("c_ditemno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ditemno)
            Me.columnc_ddescrip = New Global.System.Data.DataColumn("c_ddescrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ddescrip)
            Me.columnc_dqtyord = New Global.System.Data.DataColumn("c_dqtyord", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dqtyord)
            Me.columnc_dqtyship = New Global.System.Data.DataColumn("c_dqtyship", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dqtyship)
            Me.columnc_dqtyback = New Global.System.Data.DataColumn("c_dqtyback", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dqtyback)
            Me.columnc_dchopsize = New Global.System.Data.DataColumn("c_dchopsize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dchopsize)
            Me.columnc_dfootage = New Global.System.Data.DataColumn("c_dfootage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dfootage)
            Me.columnc_dfootage2 = New Global.System.Data.DataColumn("c_dfootage2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dfootage2)
            Me.columnc_duom = New Global.System.Data.DataColumn("c_duom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_duom)
            Me.columnc_dclass = New Global.System.Data.DataColumn("c_dclass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dclass)
            Me.columnc_dtype = New Global.System.Data.DataColumn("c_dtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtype)
            Me.columnc_dtypesale = New Global.System.Data.DataColumn("c_dtypesale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtypesale)
            Me.columnc_drunitprice = New Global.System.Data.DataColumn("c_drunitprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_drunitprice)
            Me.columnc_dfunitprice = New Global.System.Data.DataColumn("c_dfunitprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dfunitprice)
            Me.columnc_dtotprice = New Global.System.Data.DataColumn("c_dtotprice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtotprice)
            Me.columnc_dsubtotal = New Global.System.Data.DataColumn("c_dsubtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dsubtotal)
            Me.columnc_dcomt1 = New Global.System.Data.DataColumn("c_dcomt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dcomt1)
            Me.columnc_dcomt2 = New Global.System.Data.DataColumn("c_dcomt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dcomt2)
            Me.columnc_dcomt3 = New Global.System.Data.DataColumn("c_dcomt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dcomt3)
            Me.columnc_dshipfrom = New Global.System.Data.DataColumn("c_dshipfrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dshipfrom)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_spare2 = New Global.System.Data.DataColumn("c_spare2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare2)
            Me.columnc_spare3 = New Global.System.Data.DataColumn("c_spare3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare3)
            Me.columnc_pageid = New Global.System.Data.DataColumn("c_pageid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pageid)
            Me.columnc_groupid = New Global.System.Data.DataColumn("c_groupid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_groupid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 4
            Me.columnc_invno.MaxLength = 8
            Me.columnc_bcompany.MaxLength = 50
            Me.columnc_baddr1.MaxLength = 50
            Me.columnc_baddr2.MaxLength = 50
            Me.columnc_baddr3.MaxLength = 50
            Me.columnc_baddr4.MaxLength = 50
            Me.columnc_scompany.MaxLength = 50
            Me.columnc_saddr1.MaxLength = 50
            Me.columnc_saddr2.MaxLength = 50
            Me.columnc_saddr3.MaxLength = 50
            Me.columnc_saddr4.MaxLength = 50
            Me.columnc_phone1.MaxLength = 20
            Me.columnc_phone2.MaxLength = 20
            Me.columnc_warehouse.MaxLength = 3
            Me.columnc_custno.MaxLength = 6
            Me.columnc_shipno.MaxLength = 6
            Me.columnc_terms.MaxLength = 30
            Me.columnc_terrcode.MaxLength = 3
            Me.columnc_taxcode.MaxLength = 3
            Me.columnc_shipvia.MaxLength = 30
            Me.columnc_ponum.MaxLength = 20
            Me.columnc_typeorder.MaxLength = 1
            Me.columnc_comt1.MaxLength = 65
            Me.columnc_comt2.MaxLength = 65
            Me.columnc_comt3.MaxLength = 65
            Me.columnc_contact.MaxLength = 50
            Me.columnc_route.MaxLength = 5
            Me.columnc_arcode.MaxLength = 1
            Me.columnc_userct.MaxLength = 3
            Me.columnc_deptcode.MaxLength = 3
            Me.columnc_mapcode.MaxLength = 8
            Me.columnc_ditemno.MaxLength = 15
            Me.columnc_ddescrip.MaxLength = 50
            Me.columnc_dchopsize.MaxLength = 25
            Me.columnc_duom.MaxLength = 30
            Me.columnc_dclass.MaxLength = 30
            Me.columnc_dtype.MaxLength = 30
            Me.columnc_dtypesale.MaxLength = 30
            Me.columnc_dcomt1.MaxLength = 65
            Me.columnc_dcomt2.MaxLength = 65
            Me.columnc_dcomt3.MaxLength = 65
            Me.columnc_dshipfrom.MaxLength = 65
            Me.columnc_spare1.MaxLength = 10
            Me.columnc_pageid.MaxLength = 1
            Me.columnc_groupid.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewPrintBatchRow() As PrintBatchRow
            Return CType(Me.NewRow,PrintBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrintBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrintBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrintBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent PrintBatchRowChanged(Me, New PrintBatchRowChangeEvent(CType(e.Row,PrintBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrintBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent PrintBatchRowChanging(Me, New PrintBatchRowChangeEvent(CType(e.Row,PrintBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrintBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrintBatchRowDeleted(Me, New PrintBatchRowChangeEvent(CType(e.Row,PrintBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrintBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrintBatchRowDeleting(Me, New PrintBatchRowChangeEvent(CType(e.Row,PrintBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovePrintBatchRow(ByVal row As PrintBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
