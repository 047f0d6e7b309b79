Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SystemDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SystemDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableLookUp1 As LookUp1DataTable

    Private tableUnitInches As UnitInchesDataTable

    Private tableZipcode As ZipcodeDataTable

    Private tableSalesCall As SalesCallDataTable

    Private tableTerms As TermsDataTable

    Private tableWarehouse As WarehouseDataTable

    Private tableTaxCodes As TaxCodesDataTable

    Private tableCatalog As CatalogDataTable

    Private tableMnuOptions As MnuOptionsDataTable

    Private tableLookUp2 As LookUp2DataTable

    Private tableUsers As UsersDataTable

    Private tableSelOptions As SelOptionsDataTable

    Private tableChopMatrix As ChopMatrixDataTable

    Private tableUserGroups As UserGroupsDataTable

    Private tableUserLicense As UserLicenseDataTable

    Private tableSysMisc As SysMiscDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("LookUp1")) Is Nothing) Then
                Me.Tables.Add(New LookUp1DataTable(ds.Tables("LookUp1")))
            End If
            If (Not (ds.Tables("UnitInches")) Is Nothing) Then
                Me.Tables.Add(New UnitInchesDataTable(ds.Tables("UnitInches")))
            End If
            If (Not (ds.Tables("Zipcode")) Is Nothing) Then
                Me.Tables.Add(New ZipcodeDataTable(ds.Tables("Zipcode")))
            End If
            If (Not (ds.Tables("SalesCall")) Is Nothing) Then
                Me.Tables.Add(New SalesCallDataTable(ds.Tables("SalesCall")))
            End If
            If (Not (ds.Tables("Terms")) Is Nothing) Then
                Me.Tables.Add(New TermsDataTable(ds.Tables("Terms")))
            End If
            If (Not (ds.Tables("Warehouse")) Is Nothing) Then
                Me.Tables.Add(New WarehouseDataTable(ds.Tables("Warehouse")))
            End If
            If (Not (ds.Tables("TaxCodes")) Is Nothing) Then
                Me.Tables.Add(New TaxCodesDataTable(ds.Tables("TaxCodes")))
            End If
            If (Not (ds.Tables("Catalog")) Is Nothing) Then
                Me.Tables.Add(New CatalogDataTable(ds.Tables("Catalog")))
            End If
            If (Not (ds.Tables("MnuOptions")) Is Nothing) Then
                Me.Tables.Add(New MnuOptionsDataTable(ds.Tables("MnuOptions")))
            End If
            If (Not (ds.Tables("LookUp2")) Is Nothing) Then
                Me.Tables.Add(New LookUp2DataTable(ds.Tables("LookUp2")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                Me.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("SelOptions")) Is Nothing) Then
                Me.Tables.Add(New SelOptionsDataTable(ds.Tables("SelOptions")))
            End If
            If (Not (ds.Tables("ChopMatrix")) Is Nothing) Then
                Me.Tables.Add(New ChopMatrixDataTable(ds.Tables("ChopMatrix")))
            End If
            If (Not (ds.Tables("UserGroups")) Is Nothing) Then
                Me.Tables.Add(New UserGroupsDataTable(ds.Tables("UserGroups")))
            End If
            If (Not (ds.Tables("UserLicense")) Is Nothing) Then
                Me.Tables.Add(New UserLicenseDataTable(ds.Tables("UserLicense")))
            End If
            If (Not (ds.Tables("SysMisc")) Is Nothing) Then
                Me.Tables.Add(New SysMiscDataTable(ds.Tables("SysMisc")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SystemDataSet = CType(MyBase.Clone,SystemDataSet)
        cln.InitVars
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("LookUp1")) Is Nothing) Then
                Me.Tables.Add(New LookUp1DataTable(ds.Tables("LookUp1")))
            End If
            If (Not (ds.Tables("UnitInches")) Is Nothing) Then
                Me.Tables.Add(New UnitInchesDataTable(ds.Tables("UnitInches")))
            End If
            If (Not (ds.Tables("Zipcode")) Is Nothing) Then
                Me.Tables.Add(New ZipcodeDataTable(ds.Tables("Zipcode")))
            End If
            If (Not (ds.Tables("SalesCall")) Is Nothing) Then
                Me.Tables.Add(New SalesCallDataTable(ds.Tables("SalesCall")))
            End If
            If (Not (ds.Tables("Terms")) Is Nothing) Then
                Me.Tables.Add(New TermsDataTable(ds.Tables("Terms")))
            End If
            If (Not (ds.Tables("Warehouse")) Is Nothing) Then
                Me.Tables.Add(New WarehouseDataTable(ds.Tables("Warehouse")))
            End If
            If (Not (ds.Tables("TaxCodes")) Is Nothing) Then
                Me.Tables.Add(New TaxCodesDataTable(ds.Tables("TaxCodes")))
            End If
            If (Not (ds.Tables("Catalog")) Is Nothing) Then
                Me.Tables.Add(New CatalogDataTable(ds.Tables("Catalog")))
            End If
            If (Not (ds.Tables("MnuOptions")) Is Nothing) Then
                Me.Tables.Add(New MnuOptionsDataTable(ds.Tables("MnuOptions")))
            End If
            If (Not (ds.Tables("LookUp2")) Is Nothing) Then
                Me.Tables.Add(New LookUp2DataTable(ds.Tables("LookUp2")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                Me.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("SelOptions")) Is Nothing) Then
                Me.Tables.Add(New SelOptionsDataTable(ds.Tables("SelOptions")))
            End If
            If (Not (ds.Tables("ChopMatrix")) Is Nothing) Then
                Me.Tables.Add(New ChopMatrixDataTable(ds.Tables("ChopMatrix")))
            End If
            If (Not (ds.Tables("UserGroups")) Is Nothing) Then
                Me.Tables.Add(New UserGroupsDataTable(ds.Tables("UserGroups")))
            End If
            If (Not (ds.Tables("UserLicense")) Is Nothing) Then
                Me.Tables.Add(New UserLicenseDataTable(ds.Tables("UserLicense")))
            End If
            If (Not (ds.Tables("SysMisc")) Is Nothing) Then
                Me.Tables.Add(New SysMiscDataTable(ds.Tables("SysMisc")))
            End If
            Me.Merge(ds) : Me.InitVars
        Else
            Me.ReadXml(reader)
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLookUp1 = CType(Me.Tables("LookUp1"),LookUp1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookUp1) Is Nothing) Then
                Me.tableLookUp1.InitVars
            End If
        End If
        Me.tableUnitInches = CType(Me.Tables("UnitInches"),UnitInchesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitInches) Is Nothing) Then
                Me.tableUnitInches.InitVars
            End If
        End If
        Me.tableZipcode = CType(Me.Tables("Zipcode"),ZipcodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZipcode) Is Nothing) Then
                Me.tableZipcode.InitVars
            End If
        End If
        Me.tableSalesCall = CType(Me.Tables("SalesCall"),SalesCallDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesCall) Is Nothing) Then
                Me.tableSalesCall.InitVars
            End If
        End If
        Me.tableTerms = CType(Me.Tables("Terms"),TermsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerms) Is Nothing) Then
                Me.tableTerms.InitVars
            End If
        End If
        Me.tableWarehouse = CType(Me.Tables("Warehouse"),WarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWarehouse) Is Nothing) Then
                Me.tableWarehouse.InitVars
            End If
        End If
        Me.tableTaxCodes = CType(Me.Tables("TaxCodes"),TaxCodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxCodes) Is Nothing) Then
                Me.tableTaxCodes.InitVars
            End If
        End If
        Me.tableCatalog = CType(Me.Tables("Catalog"),CatalogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalog) Is Nothing) Then
                Me.tableCatalog.InitVars
            End If
        End If
        Me.tableMnuOptions = CType(Me.Tables("MnuOptions"),MnuOptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMnuOptions) Is Nothing) Then
                Me.tableMnuOptions.InitVars
            End If
        End If
        Me.tableLookUp2 = CType(Me.Tables("LookUp2"),LookUp2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookUp2) Is Nothing) Then
                Me.tableLookUp2.InitVars
            End If
        End If
        Me.tableUsers = CType(Me.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableSelOptions = CType(Me.Tables("SelOptions"),SelOptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelOptions) Is Nothing) Then
                Me.tableSelOptions.InitVars
            End If
        End If
        Me.tableChopMatrix = CType(Me.Tables("ChopMatrix"),ChopMatrixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChopMatrix) Is Nothing) Then
                Me.tableChopMatrix.InitVars
            End If
        End If
        Me.tableUserGroups = CType(Me.Tables("UserGroups"),UserGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserGroups) Is Nothing) Then
                Me.tableUserGroups.InitVars
            End If
        End If
        Me.tableUserLicense = CType(Me.Tables("UserLicense"),UserLicenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserLicense) Is Nothing) Then
                Me.tableUserLicense.InitVars
            End If
        End If
        Me.tableSysMisc = CType(Me.Tables("SysMisc"),SysMiscDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysMisc) Is Nothing) Then
                Me.tableSysMisc.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SystemDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SystemDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLookUp1 = New LookUp1DataTable()
        Me.Tables.Add(Me.tableLookUp1)
        Me.tableUnitInches = New UnitInchesDataTable()
        Me.Tables.Add(Me.tableUnitInches)
        Me.tableZipcode = New ZipcodeDataTable()
        Me.Tables.Add(Me.tableZipcode)
        Me.tableSalesCall = New SalesCallDataTable()
        Me.Tables.Add(Me.tableSalesCall)
        Me.tableTerms = New TermsDataTable()
        Me.Tables.Add(Me.tableTerms)
        Me.tableWarehouse = New WarehouseDataTable()
        Me.Tables.Add(Me.tableWarehouse)
        Me.tableTaxCodes = New TaxCodesDataTable()
        Me.Tables.Add(Me.tableTaxCodes)
        Me.tableCatalog = New CatalogDataTable()
        Me.Tables.Add(Me.tableCatalog)
        Me.tableMnuOptions = New MnuOptionsDataTable()
        Me.Tables.Add(Me.tableMnuOptions)
        Me.tableLookUp2 = New LookUp2DataTable()
        Me.Tables.Add(Me.tableLookUp2)
        Me.tableUsers = New UsersDataTable()
        Me.Tables.Add(Me.tableUsers)
        Me.tableSelOptions = New SelOptionsDataTable()
        Me.Tables.Add(Me.tableSelOptions)
        Me.tableChopMatrix = New ChopMatrixDataTable()
        Me.Tables.Add(Me.tableChopMatrix)
        Me.tableUserGroups = New UserGroupsDataTable()
        Me.Tables.Add(Me.tableUserGroups)
        Me.tableUserLicense = New UserLicenseDataTable()
        Me.Tables.Add(Me.tableUserLicense)
        Me.tableSysMisc = New SysMiscDataTable()
        Me.Tables.Add(Me.tableSysMisc)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookUp1() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUnitInches() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZipcode() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalesCall() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTerms() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWarehouse() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTaxCodes() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCatalog() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMnuOptions() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLookUp2() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelOptions() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeChopMatrix() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserGroups() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserLicense() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSysMisc() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub LookUp1RowChangeEventHandler(ByVal sender As Object, ByVal e As LookUp1RowChangeEvent)

    Public Delegate Sub UnitInchesRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitInchesRowChangeEvent)

    Public Delegate Sub ZipcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As ZipcodeRowChangeEvent)

    Public Delegate Sub SalesCallRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesCallRowChangeEvent)

    Public Delegate Sub TermsRowChangeEventHandler(ByVal sender As Object, ByVal e As TermsRowChangeEvent)

    Public Delegate Sub WarehouseRowChangeEventHandler(ByVal sender As Object, ByVal e As WarehouseRowChangeEvent)

    Public Delegate Sub TaxCodesRowChangeEventHandler(ByVal sender As Object, ByVal e As TaxCodesRowChangeEvent)

    Public Delegate Sub CatalogRowChangeEventHandler(ByVal sender As Object, ByVal e As CatalogRowChangeEvent)

    Public Delegate Sub MnuOptionsRowChangeEventHandler(ByVal sender As Object, ByVal e As MnuOptionsRowChangeEvent)

    Public Delegate Sub LookUp2RowChangeEventHandler(ByVal sender As Object, ByVal e As LookUp2RowChangeEvent)

    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)

    Public Delegate Sub SelOptionsRowChangeEventHandler(ByVal sender As Object, ByVal e As SelOptionsRowChangeEvent)

    Public Delegate Sub ChopMatrixRowChangeEventHandler(ByVal sender As Object, ByVal e As ChopMatrixRowChangeEvent)

    Public Delegate Sub UserGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserGroupsRowChangeEvent)

    Public Delegate Sub UserLicenseRowChangeEventHandler(ByVal sender As Object, ByVal e As UserLicenseRowChangeEvent)

    Public Delegate Sub SysMiscRowChangeEventHandler(ByVal sender As Object, ByVal e As SysMiscRowChangeEvent)

End Class
