'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("IxneRo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class IxneRo
    Inherits Global.System.Data.DataSet
    
    Private tableAdmissions As AdmissionsDataTable
    
    Private tablePersonalData As PersonalDataDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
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
            If (Not (ds.Tables("Admissions")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionsDataTable(ds.Tables("Admissions")))
            End If
            If (Not (ds.Tables("PersonalData")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalDataDataTable(ds.Tables("PersonalData")))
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
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Admissions() As AdmissionsDataTable
        Get
            Return Me.tableAdmissions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PersonalData() As PersonalDataDataTable
        Get
            Return Me.tablePersonalData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As IxneRo = CType(MyBase.Clone,IxneRo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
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
            If (Not (ds.Tables("Admissions")) Is Nothing) Then
                MyBase.Tables.Add(New AdmissionsDataTable(ds.Tables("Admissions")))
            End If
            If (Not (ds.Tables("PersonalData")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalDataDataTable(ds.Tables("PersonalData")))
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
            Me.ReadXml(reader)
            Me.InitVars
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
        Me.tableAdmissions = CType(MyBase.Tables("Admissions"),AdmissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmissions) Is Nothing) Then
                Me.tableAdmissions.InitVars
            End If
        End If
        Me.tablePersonalData = CType(MyBase.Tables("PersonalData"),PersonalDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonalData) Is Nothing) Then
                Me.tablePersonalData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "IxneRo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/IxneRo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAdmissions = New AdmissionsDataTable()
        MyBase.Tables.Add(Me.tableAdmissions)
        Me.tablePersonalData = New PersonalDataDataTable()
        MyBase.Tables.Add(Me.tablePersonalData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdmissions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePersonalData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As IxneRo = New IxneRo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub AdmissionsRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmissionsRowChangeEvent)
    
    Public Delegate Sub PersonalDataRowChangeEventHandler(ByVal sender As Object, ByVal e As PersonalDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AdmissionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AdmissionsRow)
        
        Private columnAdmID As Global.System.Data.DataColumn
        
        Private columnPerID As Global.System.Data.DataColumn
        
        Private columnGenraLID As Global.System.Data.DataColumn
        
        Private columnAGWTHKA As Global.System.Data.DataColumn
        
        Private columnMADEL As Global.System.Data.DataColumn
        
        Private columnNOWTHKA As Global.System.Data.DataColumn
        
        Private columnDATAWTHKA As Global.System.Data.DataColumn
        
        Private columnGHAWTHKA As Global.System.Data.DataColumn
        
        Private columnNOSDURMAST As Global.System.Data.DataColumn
        
        Private columnDATAMAST As Global.System.Data.DataColumn
        
        Private columnNOSDURWZARA As Global.System.Data.DataColumn
        
        Private columnDATAWZARA As Global.System.Data.DataColumn
        
        Private columnRSUB As Global.System.Data.DataColumn
        
        Private columnYARKBUL1 As Global.System.Data.DataColumn
        
        Private columnBORD1 As Global.System.Data.DataColumn
        
        Private columnAG1 As Global.System.Data.DataColumn
        
        Private columnSENTR1 As Global.System.Data.DataColumn
        
        Private columnYARKBUL2 As Global.System.Data.DataColumn
        
        Private columnBORD2 As Global.System.Data.DataColumn
        
        Private columnAG2 As Global.System.Data.DataColumn
        
        Private columnSENTR2 As Global.System.Data.DataColumn
        
        Private columnYARKBUL3 As Global.System.Data.DataColumn
        
        Private columnBORD3 As Global.System.Data.DataColumn
        
        Private columnAG3 As Global.System.Data.DataColumn
        
        Private columnSENTR3 As Global.System.Data.DataColumn
        
        Private columnYARKBU As Global.System.Data.DataColumn
        
        Private columnGHATRSHEH As Global.System.Data.DataColumn
        
        Private columnNOTRSHEH As Global.System.Data.DataColumn
        
        Private columnDATATRSHEH As Global.System.Data.DataColumn
        
        Private columnYARK1 As Global.System.Data.DataColumn
        
        Private columnCOLG1 As Global.System.Data.DataColumn
        
        Private columnKLEA1 As Global.System.Data.DataColumn
        
        Private columnKSEM1 As Global.System.Data.DataColumn
        
        Private columnMRHLA1 As Global.System.Data.DataColumn
        
        Private columnNOTRSHEH1 As Global.System.Data.DataColumn
        
        Private columnDATATRSHEH1 As Global.System.Data.DataColumn
        
        Private columnYARKED2 As Global.System.Data.DataColumn
        
        Private columnCOLG2 As Global.System.Data.DataColumn
        
        Private columnKLEA2 As Global.System.Data.DataColumn
        
        Private columnKSEM2 As Global.System.Data.DataColumn
        
        Private columnMRHLA2 As Global.System.Data.DataColumn
        
        Private columnNOTRSHEH2 As Global.System.Data.DataColumn
        
        Private columnDATATRSHEH2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Admissions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenraLIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenraLID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGWTHKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGWTHKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MADELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMADEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOWTHKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOWTHKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATAWTHKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATAWTHKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GHAWTHKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHAWTHKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOSDURMASTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOSDURMAST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATAMASTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATAMAST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOSDURWZARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOSDURWZARA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATAWZARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATAWZARA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RSUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRSUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YARKBUL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYARKBUL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BORD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBORD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SENTR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENTR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YARKBUL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYARKBUL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BORD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBORD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SENTR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENTR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YARKBUL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYARKBUL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BORD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBORD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AG3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAG3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SENTR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSENTR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YARKBUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYARKBU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GHATRSHEHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHATRSHEH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTRSHEHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTRSHEH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATATRSHEHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATATRSHEH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YARK1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYARK1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KLEA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKLEA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KSEM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKSEM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MRHLA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRHLA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTRSHEH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTRSHEH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATATRSHEH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATATRSHEH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YARKED2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYARKED2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLG2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KLEA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKLEA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KSEM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKSEM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MRHLA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRHLA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTRSHEH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTRSHEH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATATRSHEH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATATRSHEH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AdmissionsRow
            Get
                Return CType(Me.Rows(index),AdmissionsRow)
            End Get
        End Property
        
        Public Event AdmissionsRowChanging As AdmissionsRowChangeEventHandler
        
        Public Event AdmissionsRowChanged As AdmissionsRowChangeEventHandler
        
        Public Event AdmissionsRowDeleting As AdmissionsRowChangeEventHandler
        
        Public Event AdmissionsRowDeleted As AdmissionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAdmissionsRow(ByVal row As AdmissionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAdmissionsRow( _
                    ByVal PerID As Integer,  _
                    ByVal GenraLID As Integer,  _
                    ByVal AGWTHKA As String,  _
                    ByVal MADEL As String,  _
                    ByVal NOWTHKA As String,  _
                    ByVal DATAWTHKA As Date,  _
                    ByVal GHAWTHKA As String,  _
                    ByVal NOSDURMAST As String,  _
                    ByVal DATAMAST As Date,  _
                    ByVal NOSDURWZARA As String,  _
                    ByVal DATAWZARA As Date,  _
                    ByVal RSUB As String,  _
                    ByVal YARKBUL1 As String,  _
                    ByVal BORD1 As String,  _
                    ByVal AG1 As String,  _
                    ByVal SENTR1 As String,  _
                    ByVal YARKBUL2 As String,  _
                    ByVal BORD2 As String,  _
                    ByVal AG2 As String,  _
                    ByVal SENTR2 As String,  _
                    ByVal YARKBUL3 As String,  _
                    ByVal BORD3 As String,  _
                    ByVal AG3 As String,  _
                    ByVal SENTR3 As String,  _
                    ByVal YARKBU As String,  _
                    ByVal GHATRSHEH As String,  _
                    ByVal NOTRSHEH As String,  _
                    ByVal DATATRSHEH As Date,  _
                    ByVal YARK1 As String,  _
                    ByVal COLG1 As String,  _
                    ByVal KLEA1 As String,  _
                    ByVal KSEM1 As String,  _
                    ByVal MRHLA1 As String,  _
                    ByVal NOTRSHEH1 As String,  _
                    ByVal DATATRSHEH1 As Date,  _
                    ByVal YARKED2 As String,  _
                    ByVal COLG2 As String,  _
                    ByVal KLEA2 As String,  _
                    ByVal KSEM2 As String,  _
                    ByVal MRHLA2 As String,  _
                    ByVal NOTRSHEH2 As String,  _
                    ByVal DATATRSHEH2 As Date) As AdmissionsRow
            Dim rowAdmissionsRow As AdmissionsRow = CType(Me.NewRow,AdmissionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PerID, GenraLID, AGWTHKA, MADEL, NOWTHKA, DATAWTHKA, GHAWTHKA, NOSDURMAST, DATAMAST, NOSDURWZARA, DATAWZARA, RSUB, YARKBUL1, BORD1, AG1, SENTR1, YARKBUL2, BORD2, AG2, SENTR2, YARKBUL3, BORD3, AG3, SENTR3, YARKBU, GHATRSHEH, NOTRSHEH, DATATRSHEH, YARK1, COLG1, KLEA1, KSEM1, MRHLA1, NOTRSHEH1, DATATRSHEH1, YARKED2, COLG2, KLEA2, KSEM2, MRHLA2, NOTRSHEH2, DATATRSHEH2}
            rowAdmissionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdmissionsRow)
            Return rowAdmissionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAdmID(ByVal AdmID As Integer) As AdmissionsRow
            Return CType(Me.Rows.Find(New Object() {AdmID}),AdmissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AdmissionsDataTable = CType(MyBase.Clone,AdmissionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AdmissionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAdmID = MyBase.Columns("AdmID")
            Me.columnPerID = MyBase.Columns("PerID")
            Me.columnGenraLID = MyBase.Columns("GenraLID")
            Me.columnAGWTHKA = MyBase.Columns("AGWTHKA")
            Me.columnMADEL = MyBase.Columns("MADEL")
            Me.columnNOWTHKA = MyBase.Columns("NOWTHKA")
            Me.columnDATAWTHKA = MyBase.Columns("DATAWTHKA")
            Me.columnGHAWTHKA = MyBase.Columns("GHAWTHKA")
            Me.columnNOSDURMAST = MyBase.Columns("NOSDURMAST")
            Me.columnDATAMAST = MyBase.Columns("DATAMAST")
            Me.columnNOSDURWZARA = MyBase.Columns("NOSDURWZARA")
            Me.columnDATAWZARA = MyBase.Columns("DATAWZARA")
            Me.columnRSUB = MyBase.Columns("RSUB")
            Me.columnYARKBUL1 = MyBase.Columns("YARKBUL1")
            Me.columnBORD1 = MyBase.Columns("BORD1")
            Me.columnAG1 = MyBase.Columns("AG1")
            Me.columnSENTR1 = MyBase.Columns("SENTR1")
            Me.columnYARKBUL2 = MyBase.Columns("YARKBUL2")
            Me.columnBORD2 = MyBase.Columns("BORD2")
            Me.columnAG2 = MyBase.Columns("AG2")
            Me.columnSENTR2 = MyBase.Columns("SENTR2")
            Me.columnYARKBUL3 = MyBase.Columns("YARKBUL3")
            Me.columnBORD3 = MyBase.Columns("BORD3")
            Me.columnAG3 = MyBase.Columns("AG3")
            Me.columnSENTR3 = MyBase.Columns("SENTR3")
            Me.columnYARKBU = MyBase.Columns("YARKBU")
            Me.columnGHATRSHEH = MyBase.Columns("GHATRSHEH")
            Me.columnNOTRSHEH = MyBase.Columns("NOTRSHEH")
            Me.columnDATATRSHEH = MyBase.Columns("DATATRSHEH")
            Me.columnYARK1 = MyBase.Columns("YARK1")
            Me.columnCOLG1 = MyBase.Columns("COLG1")
            Me.columnKLEA1 = MyBase.Columns("KLEA1")
            Me.columnKSEM1 = MyBase.Columns("KSEM1")
            Me.columnMRHLA1 = MyBase.Columns("MRHLA1")
            Me.columnNOTRSHEH1 = MyBase.Columns("NOTRSHEH1")
            Me.columnDATATRSHEH1 = MyBase.Columns("DATATRSHEH1")
            Me.columnYARKED2 = MyBase.Columns("YARKED2")
            Me.columnCOLG2 = MyBase.Columns("COLG2")
            Me.columnKLEA2 = MyBase.Columns("KLEA2")
            Me.columnKSEM2 = MyBase.Columns("KSEM2")
            Me.columnMRHLA2 = MyBase.Columns("MRHLA2")
            Me.columnNOTRSHEH2 = MyBase.Columns("NOTRSHEH2")
            Me.columnDATATRSHEH2 = MyBase.Columns("DATATRSHEH2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAdmID = New Global.System.Data.DataColumn("AdmID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmID)
            Me.columnPerID = New Global.System.Data.DataColumn("PerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerID)
            Me.columnGenraLID = New Global.System.Data.DataColumn("GenraLID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenraLID)
            Me.columnAGWTHKA = New Global.System.Data.DataColumn("AGWTHKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGWTHKA)
            Me.columnMADEL = New Global.System.Data.DataColumn("MADEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMADEL)
            Me.columnNOWTHKA = New Global.System.Data.DataColumn("NOWTHKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOWTHKA)
            Me.columnDATAWTHKA = New Global.System.Data.DataColumn("DATAWTHKA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATAWTHKA)
            Me.columnGHAWTHKA = New Global.System.Data.DataColumn("GHAWTHKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHAWTHKA)
            Me.columnNOSDURMAST = New Global.System.Data.DataColumn("NOSDURMAST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOSDURMAST)
            Me.columnDATAMAST = New Global.System.Data.DataColumn("DATAMAST", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATAMAST)
            Me.columnNOSDURWZARA = New Global.System.Data.DataColumn("NOSDURWZARA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOSDURWZARA)
            Me.columnDATAWZARA = New Global.System.Data.DataColumn("DATAWZARA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATAWZARA)
            Me.columnRSUB = New Global.System.Data.DataColumn("RSUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSUB)
            Me.columnYARKBUL1 = New Global.System.Data.DataColumn("YARKBUL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYARKBUL1)
            Me.columnBORD1 = New Global.System.Data.DataColumn("BORD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBORD1)
            Me.columnAG1 = New Global.System.Data.DataColumn("AG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG1)
            Me.columnSENTR1 = New Global.System.Data.DataColumn("SENTR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENTR1)
            Me.columnYARKBUL2 = New Global.System.Data.DataColumn("YARKBUL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYARKBUL2)
            Me.columnBORD2 = New Global.System.Data.DataColumn("BORD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBORD2)
            Me.columnAG2 = New Global.System.Data.DataColumn("AG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG2)
            Me.columnSENTR2 = New Global.System.Data.DataColumn("SENTR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENTR2)
            Me.columnYARKBUL3 = New Global.System.Data.DataColumn("YARKBUL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYARKBUL3)
            Me.columnBORD3 = New Global.System.Data.DataColumn("BORD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBORD3)
            Me.columnAG3 = New Global.System.Data.DataColumn("AG3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG3)
            Me.columnSENTR3 = New Global.System.Data.DataColumn("SENTR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENTR3)
            Me.columnYARKBU = New Global.System.Data.DataColumn("YARKBU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYARKBU)
            Me.columnGHATRSHEH = New Global.System.Data.DataColumn("GHATRSHEH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHATRSHEH)
            Me.columnNOTRSHEH = New Global.System.Data.DataColumn("NOTRSHEH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTRSHEH)
            Me.columnDATATRSHEH = New Global.System.Data.DataColumn("DATATRSHEH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATATRSHEH)
            Me.columnYARK1 = New Global.System.Data.DataColumn("YARK1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYARK1)
            Me.columnCOLG1 = New Global.System.Data.DataColumn("COLG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLG1)
            Me.columnKLEA1 = New Global.System.Data.DataColumn("KLEA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKLEA1)
            Me.columnKSEM1 = New Global.System.Data.DataColumn("KSEM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKSEM1)
            Me.columnMRHLA1 = New Global.System.Data.DataColumn("MRHLA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRHLA1)
            Me.columnNOTRSHEH1 = New Global.System.Data.DataColumn("NOTRSHEH1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTRSHEH1)
            Me.columnDATATRSHEH1 = New Global.System.Data.DataColumn("DATATRSHEH1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATATRSHEH1)
            Me.columnYARKED2 = New Global.System.Data.DataColumn("YARKED2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYARKED2)
            Me.columnCOLG2 = New Global.System.Data.DataColumn("COLG2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLG2)
            Me.columnKLEA2 = New Global.System.Data.DataColumn("KLEA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKLEA2)
            Me.columnKSEM2 = New Global.System.Data.DataColumn("KSEM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKSEM2)
            Me.columnMRHLA2 = New Global.System.Data.DataColumn("MRHLA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRHLA2)
            Me.columnNOTRSHEH2 = New Global.System.Data.DataColumn("NOTRSHEH2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTRSHEH2)
            Me.columnDATATRSHEH2 = New Global.System.Data.DataColumn("DATATRSHEH2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATATRSHEH2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAdmID}, true))
            Me.columnAdmID.AutoIncrement = true
            Me.columnAdmID.AutoIncrementSeed = -1
            Me.columnAdmID.AutoIncrementStep = -1
            Me.columnAdmID.AllowDBNull = false
            Me.columnAdmID.Unique = true
            Me.columnAGWTHKA.MaxLength = 255
            Me.columnMADEL.MaxLength = 255
            Me.columnNOWTHKA.MaxLength = 255
            Me.columnGHAWTHKA.MaxLength = 255
            Me.columnNOSDURMAST.MaxLength = 255
            Me.columnNOSDURWZARA.MaxLength = 255
            Me.columnRSUB.MaxLength = 255
            Me.columnYARKBUL1.MaxLength = 255
            Me.columnBORD1.MaxLength = 255
            Me.columnAG1.MaxLength = 255
            Me.columnSENTR1.MaxLength = 255
            Me.columnYARKBUL2.MaxLength = 255
            Me.columnBORD2.MaxLength = 255
            Me.columnAG2.MaxLength = 255
            Me.columnSENTR2.MaxLength = 255
            Me.columnYARKBUL3.MaxLength = 255
            Me.columnBORD3.MaxLength = 255
            Me.columnAG3.MaxLength = 255
            Me.columnSENTR3.MaxLength = 255
            Me.columnYARKBU.MaxLength = 255
            Me.columnGHATRSHEH.MaxLength = 255
            Me.columnNOTRSHEH.MaxLength = 255
            Me.columnYARK1.MaxLength = 255
            Me.columnCOLG1.MaxLength = 255
            Me.columnKLEA1.MaxLength = 255
            Me.columnKSEM1.MaxLength = 255
            Me.columnMRHLA1.MaxLength = 255
            Me.columnNOTRSHEH1.MaxLength = 255
            Me.columnYARKED2.MaxLength = 255
            Me.columnCOLG2.MaxLength = 255
            Me.columnKLEA2.MaxLength = 255
            Me.columnKSEM2.MaxLength = 255
            Me.columnMRHLA2.MaxLength = 255
            Me.columnNOTRSHEH2.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAdmissionsRow() As AdmissionsRow
            Return CType(Me.NewRow,AdmissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdmissionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdmissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AdmissionsRowChanged(Me, New AdmissionsRowChangeEvent(CType(e.Row,AdmissionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AdmissionsRowChanging(Me, New AdmissionsRowChangeEvent(CType(e.Row,AdmissionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AdmissionsRowDeleted(Me, New AdmissionsRowChangeEvent(CType(e.Row,AdmissionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AdmissionsRowDeleting(Me, New AdmissionsRowChangeEvent(CType(e.Row,AdmissionsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAdmissionsRow(ByVal row As AdmissionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IxneRo = New IxneRo()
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
            attribute2.FixedValue = "AdmissionsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PersonalDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonalDataRow)
        
        Private columnNAM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PersonalData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PersonalDataRow
            Get
                Return CType(Me.Rows(index),PersonalDataRow)
            End Get
        End Property
        
        Public Event PersonalDataRowChanging As PersonalDataRowChangeEventHandler
        
        Public Event PersonalDataRowChanged As PersonalDataRowChangeEventHandler
        
        Public Event PersonalDataRowDeleting As PersonalDataRowChangeEventHandler
        
        Public Event PersonalDataRowDeleted As PersonalDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPersonalDataRow(ByVal row As PersonalDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPersonalDataRow(ByVal NAM As String) As PersonalDataRow
            Dim rowPersonalDataRow As PersonalDataRow = CType(Me.NewRow,PersonalDataRow)
            Dim columnValuesArray() As Object = New Object() {NAM}
            rowPersonalDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPersonalDataRow)
            Return rowPersonalDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PersonalDataDataTable = CType(MyBase.Clone,PersonalDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PersonalDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNAM = MyBase.Columns("NAM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNAM = New Global.System.Data.DataColumn("NAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAM)
            Me.columnNAM.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPersonalDataRow() As PersonalDataRow
            Return CType(Me.NewRow,PersonalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PersonalDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PersonalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PersonalDataRowChanged(Me, New PersonalDataRowChangeEvent(CType(e.Row,PersonalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PersonalDataRowChanging(Me, New PersonalDataRowChangeEvent(CType(e.Row,PersonalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PersonalDataRowDeleted(Me, New PersonalDataRowChangeEvent(CType(e.Row,PersonalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PersonalDataRowDeleting(Me, New PersonalDataRowChangeEvent(CType(e.Row,PersonalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePersonalDataRow(ByVal row As PersonalDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IxneRo = New IxneRo()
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
            attribute2.FixedValue = "PersonalDataDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdmissionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdmissions As AdmissionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdmissions = CType(Me.Table,AdmissionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmID() As Integer
            Get
                Return CType(Me(Me.tableAdmissions.AdmIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAdmissions.AdmIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.PerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerID' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.PerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenraLID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.GenraLIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenraLID' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.GenraLIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGWTHKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.AGWTHKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGWTHKA' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.AGWTHKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MADEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.MADELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MADEL' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.MADELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOWTHKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.NOWTHKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOWTHKA' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.NOWTHKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATAWTHKA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.DATAWTHKAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATAWTHKA' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.DATAWTHKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GHAWTHKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.GHAWTHKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHAWTHKA' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.GHAWTHKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOSDURMAST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.NOSDURMASTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOSDURMAST' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.NOSDURMASTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATAMAST() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.DATAMASTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATAMAST' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.DATAMASTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOSDURWZARA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.NOSDURWZARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOSDURWZARA' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.NOSDURWZARAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATAWZARA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.DATAWZARAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATAWZARA' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.DATAWZARAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RSUB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.RSUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSUB' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.RSUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YARKBUL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.YARKBUL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YARKBUL1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.YARKBUL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BORD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.BORD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BORD1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.BORD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AG1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.AG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.AG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SENTR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.SENTR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENTR1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.SENTR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YARKBUL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.YARKBUL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YARKBUL2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.YARKBUL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BORD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.BORD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BORD2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.BORD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.AG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.AG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SENTR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.SENTR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENTR2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.SENTR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YARKBUL3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.YARKBUL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YARKBUL3' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.YARKBUL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BORD3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.BORD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BORD3' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.BORD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AG3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.AG3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG3' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.AG3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SENTR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.SENTR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENTR3' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.SENTR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YARKBU() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.YARKBUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YARKBU' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.YARKBUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GHATRSHEH() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.GHATRSHEHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GHATRSHEH' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.GHATRSHEHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTRSHEH() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.NOTRSHEHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTRSHEH' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.NOTRSHEHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATATRSHEH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.DATATRSHEHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATATRSHEH' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.DATATRSHEHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YARK1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.YARK1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YARK1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.YARK1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLG1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.COLG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLG1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.COLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KLEA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.KLEA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KLEA1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.KLEA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KSEM1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.KSEM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSEM1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.KSEM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MRHLA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.MRHLA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRHLA1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.MRHLA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTRSHEH1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.NOTRSHEH1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTRSHEH1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.NOTRSHEH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATATRSHEH1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.DATATRSHEH1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATATRSHEH1' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.DATATRSHEH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YARKED2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.YARKED2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YARKED2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.YARKED2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.COLG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLG2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.COLG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KLEA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.KLEA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KLEA2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.KLEA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KSEM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.KSEM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSEM2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.KSEM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MRHLA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.MRHLA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRHLA2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.MRHLA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTRSHEH2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.NOTRSHEH2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTRSHEH2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.NOTRSHEH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATATRSHEH2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdmissions.DATATRSHEH2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATATRSHEH2' in table 'Admissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissions.DATATRSHEH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerIDNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.PerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerIDNull()
            Me(Me.tableAdmissions.PerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenraLIDNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.GenraLIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenraLIDNull()
            Me(Me.tableAdmissions.GenraLIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGWTHKANull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.AGWTHKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGWTHKANull()
            Me(Me.tableAdmissions.AGWTHKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMADELNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.MADELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMADELNull()
            Me(Me.tableAdmissions.MADELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOWTHKANull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.NOWTHKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOWTHKANull()
            Me(Me.tableAdmissions.NOWTHKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATAWTHKANull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.DATAWTHKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATAWTHKANull()
            Me(Me.tableAdmissions.DATAWTHKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGHAWTHKANull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.GHAWTHKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGHAWTHKANull()
            Me(Me.tableAdmissions.GHAWTHKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOSDURMASTNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.NOSDURMASTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOSDURMASTNull()
            Me(Me.tableAdmissions.NOSDURMASTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATAMASTNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.DATAMASTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATAMASTNull()
            Me(Me.tableAdmissions.DATAMASTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOSDURWZARANull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.NOSDURWZARAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOSDURWZARANull()
            Me(Me.tableAdmissions.NOSDURWZARAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATAWZARANull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.DATAWZARAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATAWZARANull()
            Me(Me.tableAdmissions.DATAWZARAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRSUBNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.RSUBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRSUBNull()
            Me(Me.tableAdmissions.RSUBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYARKBUL1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.YARKBUL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYARKBUL1Null()
            Me(Me.tableAdmissions.YARKBUL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBORD1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.BORD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBORD1Null()
            Me(Me.tableAdmissions.BORD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAG1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.AG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAG1Null()
            Me(Me.tableAdmissions.AG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSENTR1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.SENTR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSENTR1Null()
            Me(Me.tableAdmissions.SENTR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYARKBUL2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.YARKBUL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYARKBUL2Null()
            Me(Me.tableAdmissions.YARKBUL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBORD2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.BORD2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBORD2Null()
            Me(Me.tableAdmissions.BORD2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAG2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.AG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAG2Null()
            Me(Me.tableAdmissions.AG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSENTR2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.SENTR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSENTR2Null()
            Me(Me.tableAdmissions.SENTR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYARKBUL3Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.YARKBUL3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYARKBUL3Null()
            Me(Me.tableAdmissions.YARKBUL3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBORD3Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.BORD3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBORD3Null()
            Me(Me.tableAdmissions.BORD3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAG3Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.AG3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAG3Null()
            Me(Me.tableAdmissions.AG3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSENTR3Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.SENTR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSENTR3Null()
            Me(Me.tableAdmissions.SENTR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYARKBUNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.YARKBUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYARKBUNull()
            Me(Me.tableAdmissions.YARKBUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGHATRSHEHNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.GHATRSHEHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGHATRSHEHNull()
            Me(Me.tableAdmissions.GHATRSHEHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTRSHEHNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.NOTRSHEHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTRSHEHNull()
            Me(Me.tableAdmissions.NOTRSHEHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATATRSHEHNull() As Boolean
            Return Me.IsNull(Me.tableAdmissions.DATATRSHEHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATATRSHEHNull()
            Me(Me.tableAdmissions.DATATRSHEHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYARK1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.YARK1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYARK1Null()
            Me(Me.tableAdmissions.YARK1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLG1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.COLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLG1Null()
            Me(Me.tableAdmissions.COLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKLEA1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.KLEA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKLEA1Null()
            Me(Me.tableAdmissions.KLEA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKSEM1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.KSEM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKSEM1Null()
            Me(Me.tableAdmissions.KSEM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMRHLA1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.MRHLA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMRHLA1Null()
            Me(Me.tableAdmissions.MRHLA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTRSHEH1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.NOTRSHEH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTRSHEH1Null()
            Me(Me.tableAdmissions.NOTRSHEH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATATRSHEH1Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.DATATRSHEH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATATRSHEH1Null()
            Me(Me.tableAdmissions.DATATRSHEH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYARKED2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.YARKED2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYARKED2Null()
            Me(Me.tableAdmissions.YARKED2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLG2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.COLG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLG2Null()
            Me(Me.tableAdmissions.COLG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKLEA2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.KLEA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKLEA2Null()
            Me(Me.tableAdmissions.KLEA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKSEM2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.KSEM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKSEM2Null()
            Me(Me.tableAdmissions.KSEM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMRHLA2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.MRHLA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMRHLA2Null()
            Me(Me.tableAdmissions.MRHLA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTRSHEH2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.NOTRSHEH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTRSHEH2Null()
            Me(Me.tableAdmissions.NOTRSHEH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATATRSHEH2Null() As Boolean
            Return Me.IsNull(Me.tableAdmissions.DATATRSHEH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATATRSHEH2Null()
            Me(Me.tableAdmissions.DATATRSHEH2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonalDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablePersonalData As PersonalDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePersonalData = CType(Me.Table,PersonalDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalData.NAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAM' in table 'PersonalData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalData.NAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMNull() As Boolean
            Return Me.IsNull(Me.tablePersonalData.NAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMNull()
            Me(Me.tablePersonalData.NAMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdmissionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AdmissionsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AdmissionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AdmissionsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonalDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PersonalDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PersonalDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PersonalDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
