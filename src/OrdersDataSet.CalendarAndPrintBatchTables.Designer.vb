Partial Class OrdersDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalendarDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalendarRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event CalendarRowDeleting As CalendarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event CalendarRowDeleted As CalendarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddCalendarRow(ByVal row As CalendarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddCalendarRow( _
                    ByVal c_keyweek As String,  _
                    ByVal c_day01 As String,  _
                    ByVal c_day02 As String,  _
                    ByVal c_day03 As String,  _
                    ByVal c_day04 As String,  _
                    ByVal c_day05 As String,  _
                    ByVal c_day06 As String,  _
                    ByVal c_day07 As String,  _
                    ByVal c_day08 As String,  _
                    ByVal c_amt01 As Decimal,  _
                    ByVal c_amt02 As Decimal,  _
                    ByVal c_amt03 As Decimal,  _
                    ByVal c_amt04 As Decimal,  _
                    ByVal c_amt05 As Decimal,  _
                    ByVal c_amt06 As Decimal,  _
                    ByVal c_amt07 As Decimal,  _
                    ByVal c_amt08 As Decimal,  _
                    ByVal c_pweek01 As Short,  _
                    ByVal c_pweek02 As Short,  _
                    ByVal c_pweek03 As Short,  _
                    ByVal c_pweek04 As Short,  _
                    ByVal c_pweek05 As Short,  _
                    ByVal c_pweek06 As Short,  _
                    ByVal c_pweek07 As Short,  _
                    ByVal c_pday01 As Short,  _
                    ByVal c_pday02 As Short,  _
                    ByVal c_pday03 As Short,  _
                    ByVal c_pday04 As Short,  _
                    ByVal c_pday05 As Short,  _
                    ByVal c_pday06 As Short,  _
                    ByVal c_pday07 As Short,  _
                    ByVal c_spare1 As Decimal,  _
                    ByVal c_spare2 As Decimal,  _
                    ByVal c_spare3 As Short,  _
                    ByVal c_spare4 As Short,  _
                    ByVal c_prd01 As String,  _
                    ByVal c_prd02 As String,  _
                    ByVal c_prd03 As String,  _
                    ByVal c_prd04 As String,  _
                    ByVal c_prd05 As String,  _
                    ByVal c_prd06 As String,  _
                    ByVal c_prd07 As String) As CalendarRow
            Dim rowCalendarRow As CalendarRow = CType(Me.NewRow,CalendarRow)
            Dim columnValuesArray() As Object = New Object() {c_keyweek, c_day01, c_day02, c_day03, c_day04, c_day05, c_day06, c_day07, c_day08, c_amt01, c_amt02, c_amt03, c_amt04, c_amt05, c_amt06, c_amt07, c_amt08, c_pweek01, c_pweek02, c_pweek03, c_pweek04, c_pweek05, c_pweek06, c_pweek07, c_pday01, c_pday02, c_pday03, c_pday04, c_pday05, c_pday06, c_pday07, c_spare1, c_spare2, c_spare3, c_spare4, c_prd01, c_prd02, c_prd03, c_prd04, c_prd05, c_prd06, c_prd07}
            rowCalendarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCalendarRow)
            Return rowCalendarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_keyweek(ByVal c_keyweek As String) As CalendarRow
            Return CType(Me.Rows.Find(New Object() {c_keyweek}),CalendarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CalendarDataTable = CType(MyBase.Clone,CalendarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CalendarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyweek = MyBase.Columns("c_keyweek")
            Me.columnc_day01 = MyBase.Columns("c_day01")
            Me.columnc_day02 = MyBase.Columns("c_day02")
            Me.columnc_day03 = MyBase.Columns("c_day03")
            Me.columnc_day04 = MyBase.Columns("c_day04")
            Me.columnc_day05 = MyBase.Columns("c_day05")
            Me.columnc_day06 = MyBase.Columns("c_day06")
            Me.columnc_day07 = MyBase.Columns("c_day07")
            Me.columnc_day08 = MyBase.Columns("c_day08")
            Me.columnc_amt01 = MyBase.Columns("c_amt01")
            Me.columnc_amt02 = MyBase.Columns("c_amt02")
            Me.columnc_amt03 = MyBase.Columns("c_amt03")
            Me.columnc_amt04 = MyBase.Columns("c_amt04")
            Me.columnc_amt05 = MyBase.Columns("c_amt05")
            Me.columnc_amt06 = MyBase.Columns("c_amt06")
            Me.columnc_amt07 = MyBase.Columns("c_amt07")
            Me.columnc_amt08 = MyBase.Columns("c_amt08")
            Me.columnc_pweek01 = MyBase.Columns("c_pweek01")
            Me.columnc_pweek02 = MyBase.Columns("c_pweek02")
            Me.columnc_pweek03 = MyBase.Columns("c_pweek03")
            Me.columnc_pweek04 = MyBase.Columns("c_pweek04")
            Me.columnc_pweek05 = MyBase.Columns("c_pweek05")
            Me.columnc_pweek06 = MyBase.Columns("c_pweek06")
            Me.columnc_pweek07 = MyBase.Columns("c_pweek07")
            Me.columnc_pday01 = MyBase.Columns("c_pday01")
            Me.columnc_pday02 = MyBase.Columns("c_pday02")
            Me.columnc_pday03 = MyBase.Columns("c_pday03")
            Me.columnc_pday04 = MyBase.Columns("c_pday04")
            Me.columnc_pday05 = MyBase.Columns("c_pday05")
            Me.columnc_pday06 = MyBase.Columns("c_pday06")
            Me.columnc_pday07 = MyBase.Columns("c_pday07")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
            Me.columnc_prd01 = MyBase.Columns("c_prd01")
            Me.columnc_prd02 = MyBase.Columns("c_prd02")
            Me.columnc_prd03 = MyBase.Columns("c_prd03")
            Me.columnc_prd04 = MyBase.Columns("c_prd04")
            Me.columnc_prd05 = MyBase.Columns("c_prd05")
            Me.columnc_prd06 = MyBase.Columns("c_prd06")
            Me.columnc_prd07 = MyBase.Columns("c_prd07")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_keyweek = New Global.System.Data.DataColumn("c_keyweek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyweek)
            Me.columnc_day01 = New Global.System.Data.DataColumn("c_day01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day01)
            Me.columnc_day02 = New Global.System.Data.DataColumn("c_day02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day02)
            Me.columnc_day03 = New Global.System.Data.DataColumn("c_day03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day03)
            Me.columnc_day04 = New Global.System.Data.DataColumn("c_day04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day04)
            Me.columnc_day05 = New Global.System.Data.DataColumn("c_day05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day05)
            Me.columnc_day06 = New Global.System.Data.DataColumn("c_day06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day06)
            Me.columnc_day07 = New Global.System.Data.DataColumn("c_day07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day07)
            Me.columnc_day08 = New Global.System.Data.DataColumn("c_day08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_day08)
            Me.columnc_amt01 = New Global.System.Data.DataColumn("c_amt01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt01)
            Me.columnc_amt02 = New Global.System.Data.DataColumn("c_amt02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt02)
            Me.columnc_amt03 = New Global.System.Data.DataColumn("c_amt03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt03)
            Me.columnc_amt04 = New Global.System.Data.DataColumn("c_amt04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt04)
            Me.columnc_amt05 = New Global.System.Data.DataColumn("c_amt05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt05)
            Me.columnc_amt06 = New Global.System.Data.DataColumn("c_amt06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt06)
            Me.columnc_amt07 = New Global.System.Data.DataColumn("c_amt07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt07)
            Me.columnc_amt08 = New Global.System.Data.DataColumn("c_amt08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_amt08)
            Me.columnc_pweek01 = New Global.System.Data.DataColumn("c_pweek01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pweek01)
            Me.columnc_pweek02 = New Global.System.Data.DataColumn("c_pweek02", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pweek02)
            Me.columnc_pweek03 = New Global.System.Data.DataColumn("c_pweek03", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pweek03)
            Me.columnc_pweek04 = New Global.System.Data.DataColumn("c_pweek04", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pweek04)
            Me.columnc_pweek05 = New Global.System.Data.DataColumn("c_pweek05", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pweek05)
            Me.columnc_pweek06 = New Global.System.Data.DataColumn("c_pweek06", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pweek06)
            Me.columnc_pweek07 = New Global.System.Data.DataColumn("c_pweek07", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pweek07)
            Me.columnc_pday01 = New Global.System.Data.DataColumn("c_pday01", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pday01)
            Me.columnc_pday02 = New Global.System.Data.DataColumn("c_pday02", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pday02)
            Me.columnc_pday03 = New Global.System.Data.DataColumn("c_pday03", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pday03)
            Me.columnc_pday04 = New Global.System.Data.DataColumn("c_pday04", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pday04)
            Me.columnc_pday05 = New Global.System.Data.DataColumn("c_pday05", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pday05)
            Me.columnc_pday06 = New Global.System.Data.DataColumn("c_pday06", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pday06)
            Me.columnc_pday07 = New Global.System.Data.DataColumn("c_pday07", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pday07)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_spare2 = New Global.System.Data.DataColumn("c_spare2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare2)
            Me.columnc_spare3 = New Global.System.Data.DataColumn("c_spare3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare3)
            Me.columnc_spare4 = New Global.System.Data.DataColumn("c_spare4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare4)
            Me.columnc_prd01 = New Global.System.Data.DataColumn("c_prd01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prd01)
            Me.columnc_prd02 = New Global.System.Data.DataColumn("c_prd02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prd02)
            Me.columnc_prd03 = New Global.System.Data.DataColumn("c_prd03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prd03)
            Me.columnc_prd04 = New Global.System.Data.DataColumn("c_prd04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prd04)
            Me.columnc_prd05 = New Global.System.Data.DataColumn("c_prd05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prd05)
            Me.columnc_prd06 = New Global.System.Data.DataColumn("c_prd06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prd06)
            Me.columnc_prd07 = New Global.System.Data.DataColumn("c_prd07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prd07)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyweek}, true))
            Me.columnc_keyweek.AllowDBNull = false
            Me.columnc_keyweek.Unique = true
            Me.columnc_keyweek.MaxLength = 3
            Me.columnc_day01.MaxLength = 2
            Me.columnc_day02.MaxLength = 2
            Me.columnc_day03.MaxLength = 2
            Me.columnc_day04.MaxLength = 2
            Me.columnc_day05.MaxLength = 2
            Me.columnc_day06.MaxLength = 2
            Me.columnc_day07.MaxLength = 2
            Me.columnc_day08.MaxLength = 2
            Me.columnc_prd01.MaxLength = 2
            Me.columnc_prd02.MaxLength = 2
            Me.columnc_prd03.MaxLength = 2
            Me.columnc_prd04.MaxLength = 2
            Me.columnc_prd05.MaxLength = 2
            Me.columnc_prd06.MaxLength = 2
            Me.columnc_prd07.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewCalendarRow() As CalendarRow
            Return CType(Me.NewRow,CalendarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CalendarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CalendarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CalendarRowChangedEvent) Is Nothing) Then
                RaiseEvent CalendarRowChanged(Me, New CalendarRowChangeEvent(CType(e.Row,CalendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CalendarRowChangingEvent) Is Nothing) Then
                RaiseEvent CalendarRowChanging(Me, New CalendarRowChangeEvent(CType(e.Row,CalendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CalendarRowDeletedEvent) Is Nothing) Then
                RaiseEvent CalendarRowDeleted(Me, New CalendarRowChangeEvent(CType(e.Row,CalendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CalendarRowDeletingEvent) Is Nothing) Then
                RaiseEvent CalendarRowDeleting(Me, New CalendarRowChangeEvent(CType(e.Row,CalendarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveCalendarRow(ByVal row As CalendarRow)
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
            attribute2.FixedValue = "CalendarDataTable"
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
    Partial Public Class PrintBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrintBatchRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_invno As Global.System.Data.DataColumn
        
        Private columnc_bcompany As Global.System.Data.DataColumn
        
        Private columnc_baddr1 As Global.System.Data.DataColumn
        
        Private columnc_baddr2 As Global.System.Data.DataColumn
        
        Private columnc_baddr3 As Global.System.Data.DataColumn
        
        Private columnc_baddr4 As Global.System.Data.DataColumn
        
        Private columnc_scompany As Global.System.Data.DataColumn
        
        Private columnc_saddr1 As Global.System.Data.DataColumn
        
        Private columnc_saddr2 As Global.System.Data.DataColumn
        
        Private columnc_saddr3 As Global.System.Data.DataColumn
        
        Private columnc_saddr4 As Global.System.Data.DataColumn
        
        Private columnc_phone1 As Global.System.Data.DataColumn
        
        Private columnc_phone2 As Global.System.Data.DataColumn
        
        Private columnc_warehouse As Global.System.Data.DataColumn
        
        Private columnc_custno As Global.System.Data.DataColumn
        
        Private columnc_shipno As Global.System.Data.DataColumn
        
        Private columnc_terms As Global.System.Data.DataColumn
        
        Private columnc_ibalpluscol As Global.System.Data.DataColumn
        
        Private columnc_colamt As Global.System.Data.DataColumn
        
        Private columnc_discbal As Global.System.Data.DataColumn
        
        Private columnc_discamt As Global.System.Data.DataColumn
        
        Private columnc_subtotal As Global.System.Data.DataColumn
        
        Private columnc_shipamt As Global.System.Data.DataColumn
        
        Private columnc_sltax As Global.System.Data.DataColumn
        
        Private columnc_ups1 As Global.System.Data.DataColumn
        
        Private columnc_ups2 As Global.System.Data.DataColumn
        
        Private columnc_ups3 As Global.System.Data.DataColumn
        
        Private columnc_ups4 As Global.System.Data.DataColumn
        
        Private columnc_ups5 As Global.System.Data.DataColumn
        
        Private columnc_terrcode As Global.System.Data.DataColumn
        
        Private columnc_taxcode As Global.System.Data.DataColumn
        
        Private columnc_shipvia As Global.System.Data.DataColumn
        
        Private columnc_dteadded As Global.System.Data.DataColumn
        
        Private columnc_dteship As Global.System.Data.DataColumn
        
        Private columnc_dtedue As Global.System.Data.DataColumn
        
        Private columnc_dtedisc As Global.System.Data.DataColumn
        
        Private columnc_ponum As Global.System.Data.DataColumn
        
        Private columnc_typeorder As Global.System.Data.DataColumn
        
        Private columnc_comt1 As Global.System.Data.DataColumn
        
        Private columnc_comt2 As Global.System.Data.DataColumn
        
        Private columnc_comt3 As Global.System.Data.DataColumn
        
        Private columnc_contact As Global.System.Data.DataColumn
        
        Private columnc_route As Global.System.Data.DataColumn
        
        Private columnc_arcode As Global.System.Data.DataColumn
        
        Private columnc_userct As Global.System.Data.DataColumn
        
        Private columnc_deptcode As Global.System.Data.DataColumn
        
        Private columnc_mapcode As Global.System.Data.DataColumn
        
        Private columnc_ditemno As Global.System.Data.DataColumn
        
        Private columnc_ddescrip As Global.System.Data.DataColumn
        
        Private columnc_dqtyord As Global.System.Data.DataColumn
        
        Private columnc_dqtyship As Global.System.Data.DataColumn
        
        Private columnc_dqtyback As Global.System.Data.DataColumn
        
        Private columnc_dchopsize As Global.System.Data.DataColumn
        
        Private columnc_dfootage As Global.System.Data.DataColumn
        
        Private columnc_dfootage2 As Global.System.Data.DataColumn
        
        Private columnc_duom As Global.System.Data.DataColumn
        
        Private columnc_dclass As Global.System.Data.DataColumn
        
        Private columnc_dtype As Global.System.Data.DataColumn
        
        Private columnc_dtypesale As Global.System.Data.DataColumn
        
        Private columnc_drunitprice As Global.System.Data.DataColumn
        
        Private columnc_dfunitprice As Global.System.Data.DataColumn
        
        Private columnc_dtotprice As Global.System.Data.DataColumn
        
        Private columnc_dsubtotal As Global.System.Data.DataColumn
        
        Private columnc_dcomt1 As Global.System.Data.DataColumn
        
        Private columnc_dcomt2 As Global.System.Data.DataColumn
        
        Private columnc_dcomt3 As Global.System.Data.DataColumn
        
        Private columnc_dshipfrom As Global.System.Data.DataColumn
        
        Private columnc_spare1 As Global.System.Data.DataColumn
        
        Private columnc_spare2 As Global.System.Data.DataColumn
        
        Private columnc_spare3 As Global.System.Data.DataColumn
        
        Private columnc_pageid As Global.System.Data.DataColumn
        
        Private columnc_groupid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PrintBatch"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PrintBatchRowChanging As PrintBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PrintBatchRowChanged As PrintBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PrintBatchRowDeleting As PrintBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PrintBatchRowDeleted As PrintBatchRowChangeEventHandler
        
    End Class
    
End Class
