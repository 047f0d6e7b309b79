Namespace OrdersDataSetTableAdapters
    
    Partial Public Class PrintBatchTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal c_ibalpluscol As Global.System.Nullable(Of Decimal),  _
                    ByVal c_colamt As Global.System.Nullable(Of Decimal),  _
                    ByVal c_discbal As Global.System.Nullable(Of Decimal),  _
                    ByVal c_discamt As Global.System.Nullable(Of Decimal),  _
                    ByVal c_subtotal As Global.System.Nullable(Of Decimal),  _
                    ByVal c_shipamt As Global.System.Nullable(Of Decimal),  _
                    ByVal c_sltax As Global.System.Nullable(Of Decimal),  _
                    ByVal c_ups1 As Global.System.Nullable(Of Decimal),  _
                    ByVal c_ups2 As Global.System.Nullable(Of Decimal),  _
                    ByVal c_ups3 As Global.System.Nullable(Of Decimal),  _
                    ByVal c_ups4 As Global.System.Nullable(Of Decimal),  _
                    ByVal c_ups5 As Global.System.Nullable(Of Decimal),  _
                    ByVal c_terrcode As String,  _
                    ByVal c_taxcode As String,  _
                    ByVal c_shipvia As String,  _
                    ByVal c_dteadded As Global.System.Nullable(Of Date),  _
                    ByVal c_dteship As Global.System.Nullable(Of Date),  _
                    ByVal c_dtedue As Global.System.Nullable(Of Date),  _
                    ByVal c_dtedisc As Global.System.Nullable(Of Date),  _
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
                    ByVal c_dqtyord As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dqtyship As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dqtyback As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dchopsize As String,  _
                    ByVal c_dfootage As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dfootage2 As Global.System.Nullable(Of Decimal),  _
                    ByVal c_duom As String,  _
                    ByVal c_dclass As String,  _
                    ByVal c_dtype As String,  _
                    ByVal c_dtypesale As String,  _
                    ByVal c_drunitprice As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dfunitprice As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dtotprice As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dsubtotal As Global.System.Nullable(Of Decimal),  _
                    ByVal c_dcomt1 As String,  _
                    ByVal c_dcomt2 As String,  _
                    ByVal c_dcomt3 As String,  _
                    ByVal c_dshipfrom As String,  _
                    ByVal c_spare1 As String,  _
                    ByVal c_spare2 As Global.System.Nullable(Of Boolean),  _
                    ByVal c_spare3 As Global.System.Nullable(Of Decimal),  _
                    ByVal c_pageid As String,  _
                    ByVal c_groupid As String,  _
                    ByVal Original_c_keyid As String,  _
                    ByVal Original_c_invno As String,  _
                    ByVal Original_c_bcompany As String,  _
                    ByVal Original_c_baddr1 As String,  _
                    ByVal Original_c_baddr2 As String,  _
                    ByVal Original_c_baddr3 As String,  _
                    ByVal Original_c_baddr4 As String,  _
                    ByVal Original_c_scompany As String,  _
                    ByVal Original_c_saddr1 As String,  _
                    ByVal Original_c_saddr2 As String,  _
                    ByVal Original_c_saddr3 As String,  _
                    ByVal Original_c_saddr4 As String,  _
                    ByVal Original_c_phone1 As String,  _
                    ByVal Original_c_phone2 As String,  _
                    ByVal Original_c_warehouse As String,  _
                    ByVal Original_c_custno As String,  _
                    ByVal Original_c_shipno As String,  _
                    ByVal Original_c_terms As String,  _
                    ByVal Original_c_ibalpluscol As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_colamt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_discbal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_discamt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_subtotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_shipamt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_sltax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_ups1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_ups2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_ups3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_ups4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_ups5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_terrcode As String,  _
                    ByVal Original_c_taxcode As String,  _
                    ByVal Original_c_shipvia As String,  _
                    ByVal Original_c_dteadded As Global.System.Nullable(Of Date),  _
                    ByVal Original_c_dteship As Global.System.Nullable(Of Date),  _
                    ByVal Original_c_dtedue As Global.System.Nullable(Of Date),  _
                    ByVal Original_c_dtedisc As Global.System.Nullable(Of Date),  _
                    ByVal Original_c_ponum As String,  _
                    ByVal Original_c_typeorder As String,  _
                    ByVal Original_c_comt1 As String,  _
                    ByVal Original_c_comt2 As String,  _
                    ByVal Original_c_comt3 As String,  _
                    ByVal Original_c_contact As String,  _
                    ByVal Original_c_route As String,  _
                    ByVal Original_c_arcode As String,  _
                    ByVal Original_c_userct As String,  _
                    ByVal Original_c_deptcode As String,  _
                    ByVal Original_c_mapcode As String,  _
                    ByVal Original_c_ditemno As String,  _
                    ByVal Original_c_ddescrip As String,  _
                    ByVal Original_c_dqtyord As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dqtyship As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dqtyback As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dchopsize As String,  _
                    ByVal Original_c_dfootage As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dfootage2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_duom As String,  _
                    ByVal Original_c_dclass As String,  _
                    ByVal Original_c_dtype As String,  _
                    ByVal Original_c_dtypesale As String,  _
                    ByVal Original_c_drunitprice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dfunitprice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dtotprice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dsubtotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_dcomt1 As String,  _
                    ByVal Original_c_dcomt2 As String,  _
                    ByVal Original_c_dcomt3 As String,  _
                    ByVal Original_c_dshipfrom As String,  _
                    ByVal Original_c_spare1 As String,  _
                    ByVal Original_c_spare2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_c_spare3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_c_pageid As String,  _
                    ByVal Original_c_groupid As String) As Integer
            Return Me.Update(Original_c_keyid, c_invno, c_bcompany, c_baddr1, c_baddr2, c_baddr3, c_baddr4, c_scompany, c_saddr1, c_saddr2, c_saddr3, c_saddr4, c_phone1, c_phone2, c_warehouse, c_custno, c_shipno, c_terms, c_ibalpluscol, c_colamt, c_discbal, c_discamt, c_subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteship, c_dtedue, c_dtedisc, c_ponum, c_typeorder, c_comt1, c_comt2, c_comt3, c_contact, c_route, c_arcode, c_userct, c_deptcode, c_mapcode, c_ditemno, c_ddescrip, c_dqtyord, c_dqtyship, c_dqtyback, c_dchopsize, c_dfootage, c_dfootage2, c_duom, c_dclass, c_dtype, c_dtypesale, c_drunitprice, c_dfunitprice, c_dtotprice, c_dsubtotal, c_dcomt1, c_dcomt2, c_dcomt3, c_dshipfrom, c_spare1, c_spare2, c_spare3, c_pageid, c_groupid, Original_c_keyid, Original_c_invno, Original_c_bcompany, Original_c_baddr1, Original_c_baddr2, Original_c_baddr3, Original_c_baddr4, Original_c_scompany, Original_c_saddr1, Original_c_saddr2, Original_c_saddr3, Original_c_saddr4, Original_c_phone1, Original_c_phone2, Original_c_warehouse, Original_c_custno, Original_c_shipno, Original_c_terms, Original_c_ibalpluscol, Original_c_colamt, Original_c_discbal, Original_c_discamt, Original_c_subtotal, Original_c_shipamt, Original_c_sltax, Original_c_ups1, Original_c_ups2, Original_c_ups3, Original_c_ups4, Original_c_ups5, Original_c_terrcode, Original_c_taxcode, Original_c_shipvia, Original_c_dteadded, Original_c_dteship, Original_c_dtedue, Original_c_dtedisc, Original_c_ponum, Original_c_typeorder, Original_c_comt1, Original_c_comt2, Original_c_comt3, Original_c_contact, Original_c_route, Original_c_arcode, Original_c_userct, Original_c_deptcode, Original_c_mapcode, Original_c_ditemno, Original_c_ddescrip, Original_c_dqtyord, Original_c_dqtyship, Original_c_dqtyback, Original_c_dchopsize, Original_c_dfootage, Original_c_dfootage2, Original_c_duom, Original_c_dclass, Original_c_dtype, Original_c_dtypesale, Original_c_drunitprice, Original_c_dfunitprice, Original_c_dtotprice, Original_c_dsubtotal, Original_c_dcomt1, Original_c_dcomt2, Original_c_dcomt3, Original_c_dshipfrom, Original_c_spare1, Original_c_spare2, Original_c_spare3, Original_c_pageid, Original_c_groupid)
        End Function
    End Class
    
End Namespace
