Partial Public Class OrdersDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrintBatchRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrintBatch As PrintBatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_discbal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_discbalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_discbal' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_discbalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_discamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_discamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_discamt' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_discamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_subtotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_subtotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_subtotal' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_subtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_shipamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_shipamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_shipamt' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_shipamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_sltax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_sltaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sltax' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_sltaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ups1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ups1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ups1' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ups1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ups2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ups2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ups2' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ups2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ups3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ups3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ups3' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ups3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ups4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ups4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ups4' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ups4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ups5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ups5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ups5' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ups5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_terrcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_terrcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_terrcode' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_terrcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_taxcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_taxcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_taxcode' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_taxcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_shipvia() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_shipviaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_shipvia' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_shipviaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteadded() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dteaddedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteadded' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dteaddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteship() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dteshipColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteship' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dteshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dtedue() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dtedueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dtedue' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dtedueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dtedisc() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dtediscColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dtedisc' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dtediscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ponum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ponumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ponum' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ponumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_typeorder() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_typeorderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_typeorder' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_typeorderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_comt1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_comt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_comt1' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_comt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_comt2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_comt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_comt2' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_comt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_comt3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_comt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_comt3' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_comt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_contact() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_contact' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_route() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_routeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_route' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_routeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_arcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_arcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_arcode' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_arcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_userct() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_userctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_userct' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_userctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_deptcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_deptcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_deptcode' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_deptcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mapcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_mapcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mapcode' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_mapcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ditemno() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ditemnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ditemno' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ditemnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ddescrip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_ddescripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ddescrip' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_ddescripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dqtyord() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dqtyordColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dqtyord' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dqtyordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dqtyship() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dqtyshipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dqtyship' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dqtyshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dqtyback() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dqtybackColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dqtyback' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dqtybackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dchopsize() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dchopsizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dchopsize' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dchopsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dfootage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dfootageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dfootage' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dfootageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dfootage2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dfootage2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dfootage2' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dfootage2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_duom() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_duomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_duom' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_duomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dclass() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrintBatch.c_dclassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dclass' in table 'PrintBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrintBatch.c_dclassColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
