Option Strict Off
Option Explicit On

Namespace OrdersDataSetTableAdapters
    
    Partial Public Class PrintBatchTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal c_keyid As String, ByVal c_invno As String, ByVal c_bcompany As String, ByVal c_baddr1 As String, ByVal c_baddr2 As String, ByVal c_baddr3 As String, ByVal c_baddr4 As String, ByVal c_scompany As String, ByVal c_saddr1 As String, ByVal c_saddr2 As String, ByVal c_saddr3 As String, ByVal c_saddr4 As String, ByVal c_phone1 As String, ByVal c_phone2 As String, ByVal c_warehouse As String, ByVal c_custno As String, ByVal c_shipno As String, ByVal c_terms As String, ByVal c_ibalpluscol As Global.System.Nullable(Of Decimal), ByVal c_colamt As Global.System.Nullable(Of Decimal), ByVal c_discbal As Global.System.Nullable(Of Decimal), ByVal c_discamt As Global.System.Nullable(Of Decimal), ByVal c_subtotal As Global.System.Nullable(Of Decimal), ByVal c_shipamt As Global.System.Nullable(Of Decimal), ByVal c_sltax As Global.System.Nullable(Of Decimal), ByVal c_ups1 As Global.System.Nullable(Of Decimal), ByVal c_ups2 As Global.System.Nullable(Of Decimal), ByVal c_ups3 As Global.System.Nullable(Of Decimal), ByVal c_ups4 As Global.System.Nullable(Of Decimal), ByVal c_ups5 As Global.System.Nullable(Of Decimal), ByVal c_terrcode As String, ByVal c_taxcode As String, ByVal c_shipvia As String, ByVal c_dteadded As Global.System.Nullable(Of Date), ByVal c_dteship As Global.System.Nullable(Of Date), ByVal c_dtedue As Global.System.Nullable(Of Date), ByVal c_dtedisc As Global.System.Nullable(Of Date), ByVal c_ponum As String, ByVal c_typeorder As String, ByVal c_comt1 As String, ByVal c_comt2 As String, ByVal c_comt3 As String, ByVal c_contact As String, ByVal c_route As String, ByVal c_arcode As String, ByVal c_userct As String, ByVal c_deptcode As String, ByVal c_mapcode As String, ByVal c_ditemno As String, ByVal c_ddescrip As String, ByVal c_dqtyord As Global.System.Nullable(Of Decimal), ByVal c_dqtyship As Global.System.Nullable(Of Decimal), ByVal c_dqtyback As Global.System.Nullable(Of Decimal), ByVal c_dchopsize As String, ByVal c_dfootage As Global.System.Nullable(Of Decimal), ByVal c_dfootage2 As Global.System.Nullable(Of Decimal), ByVal c_duom As String, ByVal c_dclass As String, ByVal c_dtype As String, ByVal c_dtypesale As String, ByVal c_drunitprice As Global.System.Nullable(Of Decimal), ByVal c_dfunitprice As Global.System.Nullable(Of Decimal), ByVal c_dtotprice As Global.System.Nullable(Of Decimal), ByVal c_dsubtotal As Global.System.Nullable(Of Decimal), ByVal c_dcomt1 As String, ByVal c_dcomt2 As String, ByVal c_dcomt3 As String, ByVal c_dshipfrom As String, ByVal c_spare1 As String, ByVal c_spare2 As Global.System.Nullable(Of Boolean), ByVal c_spare3 As Global.System.Nullable(Of Decimal), ByVal c_pageid As String, ByVal c_groupid As String) As Integer
            If (c_keyid Is Nothing) Then
                Throw New Global.System.ArgumentNullException("c_keyid")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(c_keyid,String)
            End If
            If (c_invno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(c_invno,String)
            End If
            If (c_bcompany Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(c_bcompany,String)
            End If
            If (c_baddr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(c_baddr1,String)
            End If
            If (c_baddr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(c_baddr2,String)
            End If
            If (c_baddr3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(c_baddr3,String)
            End If
            If (c_baddr4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(c_baddr4,String)
            End If
            If (c_scompany Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(c_scompany,String)
            End If
            If (c_saddr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(c_saddr1,String)
            End If
            If (c_saddr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(c_saddr2,String)
            End If
            If (c_saddr3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(c_saddr3,String)
            End If
            If (c_saddr4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(c_saddr4,String)
            End If
            If (c_phone1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(c_phone1,String)
            End If
            If (c_phone2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(c_phone2,String)
            End If
            If (c_warehouse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(c_warehouse,String)
            End If
            If (c_custno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(c_custno,String)
            End If
            If (c_shipno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(c_shipno,String)
            End If
            If (c_terms Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(c_terms,String)
            End If
            If (c_ibalpluscol.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(c_ibalpluscol.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (c_colamt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(c_colamt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (c_discbal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(c_discbal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (c_discamt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(c_discamt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (c_subtotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(c_subtotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (c_shipamt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(c_shipamt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (c_sltax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(c_sltax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (c_ups1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(c_ups1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (c_ups2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(c_ups2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (c_ups3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(c_ups3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (c_ups4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(c_ups4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (c_ups5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(c_ups5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (c_terrcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(c_terrcode,String)
            End If
            If (c_taxcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(c_taxcode,String)
            End If
            If (c_shipvia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(c_shipvia,String)
            End If
            If (c_dteadded.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(c_dteadded.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (c_dteship.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(c_dteship.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (c_dtedue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(c_dtedue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (c_dtedisc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(c_dtedisc.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (c_ponum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(c_ponum,String)
            End If
            If (c_typeorder Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(c_typeorder,String)
            End If
            If (c_comt1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(c_comt1,String)
            End If
            If (c_comt2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(c_comt2,String)
            End If
            If (c_comt3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(c_comt3,String)
            End If
            If (c_contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(c_contact,String)
            End If
            If (c_route Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(c_route,String)
            End If
            If (c_arcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(c_arcode,String)
            End If
            If (c_userct Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(c_userct,String)
            End If
            If (c_deptcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(c_deptcode,String)
            End If
            If (c_mapcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(c_mapcode,String)
            End If
            If (c_ditemno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(c_ditemno,String)
            End If
            If (c_ddescrip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(c_ddescrip,String)
            End If
            If (c_dqtyord.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(c_dqtyord.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (c_dqtyship.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(c_dqtyship.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (c_dqtyback.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(c_dqtyback.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (c_dchopsize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(c_dchopsize,String)
            End If
            If (c_dfootage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(c_dfootage.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (c_dfootage2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(c_dfootage2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (c_duom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(c_duom,String)
            End If
            If (c_dclass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(c_dclass,String)
            End If
            If (c_dtype Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(c_dtype,String)
            End If
            If (c_dtypesale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(c_dtypesale,String)
            End If
            If (c_drunitprice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(c_drunitprice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (c_dfunitprice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(c_dfunitprice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (c_dtotprice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(c_dtotprice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (c_dsubtotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(c_dsubtotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (c_dcomt1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(c_dcomt1,String)
            End If
            If (c_dcomt2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(c_dcomt2,String)
            End If
            If (c_dcomt3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(c_dcomt3,String)
            End If
            If (c_dshipfrom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(c_dshipfrom,String)
            End If
            If (c_spare1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(c_spare1,String)
            End If
            If (c_spare2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(c_spare2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (c_spare3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(c_spare3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (c_pageid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(c_pageid,String)
            End If
            If (c_groupid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(c_groupid,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
