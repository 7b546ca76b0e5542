'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableCMRLFLHIST As CMRLFLHISTDataTable
    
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
            If (Not (ds.Tables("CMRLFLHIST")) Is Nothing) Then
                MyBase.Tables.Add(New CMRLFLHISTDataTable(ds.Tables("CMRLFLHIST")))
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
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CMRLFLHIST() As CMRLFLHISTDataTable
        Get
            Return Me.tableCMRLFLHIST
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
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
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
            If (Not (ds.Tables("CMRLFLHIST")) Is Nothing) Then
                MyBase.Tables.Add(New CMRLFLHISTDataTable(ds.Tables("CMRLFLHIST")))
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
        Me.tableCMRLFLHIST = CType(MyBase.Tables("CMRLFLHIST"),CMRLFLHISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCMRLFLHIST) Is Nothing) Then
                Me.tableCMRLFLHIST.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCMRLFLHIST = New CMRLFLHISTDataTable()
        MyBase.Tables.Add(Me.tableCMRLFLHIST)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCMRLFLHIST() As Boolean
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
        Dim ds As DataSet1 = New DataSet1()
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
    
    Public Delegate Sub CMRLFLHISTRowChangeEventHandler(ByVal sender As Object, ByVal e As CMRLFLHISTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CMRLFLHISTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACCOUNT_NUMBER As Global.System.Data.DataColumn
        
        Private columnCONUMBER As Global.System.Data.DataColumn
        
        Private columnDIRCNAME As Global.System.Data.DataColumn
        
        Private columnTOTLSERV As Global.System.Data.DataColumn
        
        Private columnPAYAMNT1 As Global.System.Data.DataColumn
        
        Private columnCASHNMBR As Global.System.Data.DataColumn
        
        Private columnTERMNMBR As Global.System.Data.DataColumn
        
        Private columnCASHREPI As Global.System.Data.DataColumn
        
        Private columnPAIDDATE As Global.System.Data.DataColumn
        
        Private columnBANKNAME As Global.System.Data.DataColumn
        
        Private columnCOLLTYPE As Global.System.Data.DataColumn
        
        Private columnBILLDEPT As Global.System.Data.DataColumn
        
        Private columnCASHTIME As Global.System.Data.DataColumn
        
        Private columnMULTINDC As Global.System.Data.DataColumn
        
        Private columnPMTTYPE As Global.System.Data.DataColumn
        
        Private columnCHECKNBR As Global.System.Data.DataColumn
        
        Private columnCASHUSER As Global.System.Data.DataColumn
        
        Private columnDRAWNMBR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CMRLFLHIST"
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
        Public ReadOnly Property ACCOUNT_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIRCNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRCNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTLSERVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTLSERV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYAMNT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYAMNT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHNMBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASHNMBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMNMBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMNMBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHREPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASHREPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANKNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLLTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BILLDEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILLDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASHTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MULTINDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMULTINDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PMTTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMTTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHECKNBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECKNBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHUSERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASHUSER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DRAWNMBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAWNMBR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CMRLFLHISTRow
            Get
                Return CType(Me.Rows(index),CMRLFLHISTRow)
            End Get
        End Property
        
        Public Event CMRLFLHISTRowChanging As CMRLFLHISTRowChangeEventHandler
        
        Public Event CMRLFLHISTRowChanged As CMRLFLHISTRowChangeEventHandler
        
        Public Event CMRLFLHISTRowDeleting As CMRLFLHISTRowChangeEventHandler
        
        Public Event CMRLFLHISTRowDeleted As CMRLFLHISTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCMRLFLHISTRow(ByVal row As CMRLFLHISTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCMRLFLHISTRow(ByVal ACCOUNT_NUMBER As String, ByVal CONUMBER As String, ByVal DIRCNAME As String, ByVal TOTLSERV As Decimal, ByVal PAYAMNT1 As Decimal, ByVal CASHNMBR As String, ByVal TERMNMBR As String, ByVal CASHREPI As String, ByVal PAIDDATE As String, ByVal BANKNAME As String, ByVal COLLTYPE As String, ByVal BILLDEPT As String, ByVal CASHTIME As String, ByVal MULTINDC As Decimal, ByVal PMTTYPE As Decimal, ByVal CHECKNBR As String, ByVal CASHUSER As String, ByVal DRAWNMBR As String) As CMRLFLHISTRow
            Dim rowCMRLFLHISTRow As CMRLFLHISTRow = CType(Me.NewRow,CMRLFLHISTRow)
            Dim columnValuesArray() As Object = New Object() {ACCOUNT_NUMBER, CONUMBER, DIRCNAME, TOTLSERV, PAYAMNT1, CASHNMBR, TERMNMBR, CASHREPI, PAIDDATE, BANKNAME, COLLTYPE, BILLDEPT, CASHTIME, MULTINDC, PMTTYPE, CHECKNBR, CASHUSER, DRAWNMBR}
            rowCMRLFLHISTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCMRLFLHISTRow)
            Return rowCMRLFLHISTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CMRLFLHISTDataTable = CType(MyBase.Clone,CMRLFLHISTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CMRLFLHISTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACCOUNT_NUMBER = MyBase.Columns("ACCOUNT_NUMBER")
            Me.columnCONUMBER = MyBase.Columns("CONUMBER")
            Me.columnDIRCNAME = MyBase.Columns("DIRCNAME")
            Me.columnTOTLSERV = MyBase.Columns("TOTLSERV")
            Me.columnPAYAMNT1 = MyBase.Columns("PAYAMNT1")
            Me.columnCASHNMBR = MyBase.Columns("CASHNMBR")
            Me.columnTERMNMBR = MyBase.Columns("TERMNMBR")
            Me.columnCASHREPI = MyBase.Columns("CASHREPI")
            Me.columnPAIDDATE = MyBase.Columns("PAIDDATE")
            Me.columnBANKNAME = MyBase.Columns("BANKNAME")
            Me.columnCOLLTYPE = MyBase.Columns("COLLTYPE")
            Me.columnBILLDEPT = MyBase.Columns("BILLDEPT")
            Me.columnCASHTIME = MyBase.Columns("CASHTIME")
            Me.columnMULTINDC = MyBase.Columns("MULTINDC")
            Me.columnPMTTYPE = MyBase.Columns("PMTTYPE")
            Me.columnCHECKNBR = MyBase.Columns("CHECKNBR")
            Me.columnCASHUSER = MyBase.Columns("CASHUSER")
            Me.columnDRAWNMBR = MyBase.Columns("DRAWNMBR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACCOUNT_NUMBER = New Global.System.Data.DataColumn("ACCOUNT_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_NUMBER)
            Me.columnCONUMBER = New Global.System.Data.DataColumn("CONUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONUMBER)
            Me.columnDIRCNAME = New Global.System.Data.DataColumn("DIRCNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIRCNAME)
            Me.columnTOTLSERV = New Global.System.Data.DataColumn("TOTLSERV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTLSERV)
            Me.columnPAYAMNT1 = New Global.System.Data.DataColumn("PAYAMNT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYAMNT1)
            Me.columnCASHNMBR = New Global.System.Data.DataColumn("CASHNMBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASHNMBR)
            Me.columnTERMNMBR = New Global.System.Data.DataColumn("TERMNMBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMNMBR)
            Me.columnCASHREPI = New Global.System.Data.DataColumn("CASHREPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASHREPI)
            Me.columnPAIDDATE = New Global.System.Data.DataColumn("PAIDDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDDATE)
            Me.columnBANKNAME = New Global.System.Data.DataColumn("BANKNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANKNAME)
            Me.columnCOLLTYPE = New Global.System.Data.DataColumn("COLLTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLTYPE)
            Me.columnBILLDEPT = New Global.System.Data.DataColumn("BILLDEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLDEPT)
            Me.columnCASHTIME = New Global.System.Data.DataColumn("CASHTIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASHTIME)
            Me.columnMULTINDC = New Global.System.Data.DataColumn("MULTINDC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMULTINDC)
            Me.columnPMTTYPE = New Global.System.Data.DataColumn("PMTTYPE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMTTYPE)
            Me.columnCHECKNBR = New Global.System.Data.DataColumn("CHECKNBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECKNBR)
            Me.columnCASHUSER = New Global.System.Data.DataColumn("CASHUSER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASHUSER)
            Me.columnDRAWNMBR = New Global.System.Data.DataColumn("DRAWNMBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRAWNMBR)
            Me.columnACCOUNT_NUMBER.AllowDBNull = false
            Me.columnACCOUNT_NUMBER.MaxLength = 8
            Me.columnCONUMBER.AllowDBNull = false
            Me.columnCONUMBER.MaxLength = 2
            Me.columnDIRCNAME.AllowDBNull = false
            Me.columnDIRCNAME.MaxLength = 65
            Me.columnTOTLSERV.AllowDBNull = false
            Me.columnPAYAMNT1.AllowDBNull = false
            Me.columnCASHNMBR.AllowDBNull = false
            Me.columnCASHNMBR.MaxLength = 2
            Me.columnTERMNMBR.AllowDBNull = false
            Me.columnTERMNMBR.MaxLength = 2
            Me.columnCASHREPI.AllowDBNull = false
            Me.columnCASHREPI.MaxLength = 3
            Me.columnPAIDDATE.AllowDBNull = false
            Me.columnPAIDDATE.MaxLength = 8
            Me.columnBANKNAME.AllowDBNull = false
            Me.columnBANKNAME.MaxLength = 1
            Me.columnCOLLTYPE.AllowDBNull = false
            Me.columnCOLLTYPE.MaxLength = 1
            Me.columnBILLDEPT.AllowDBNull = false
            Me.columnBILLDEPT.MaxLength = 3
            Me.columnCASHTIME.AllowDBNull = false
            Me.columnCASHTIME.MaxLength = 4
            Me.columnMULTINDC.AllowDBNull = false
            Me.columnPMTTYPE.AllowDBNull = false
            Me.columnCHECKNBR.AllowDBNull = false
            Me.columnCHECKNBR.MaxLength = 6
            Me.columnCASHUSER.AllowDBNull = false
            Me.columnCASHUSER.MaxLength = 10
            Me.columnDRAWNMBR.AllowDBNull = false
            Me.columnDRAWNMBR.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCMRLFLHISTRow() As CMRLFLHISTRow
            Return CType(Me.NewRow,CMRLFLHISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CMRLFLHISTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CMRLFLHISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CMRLFLHISTRowChangedEvent) Is Nothing) Then
                RaiseEvent CMRLFLHISTRowChanged(Me, New CMRLFLHISTRowChangeEvent(CType(e.Row,CMRLFLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CMRLFLHISTRowChangingEvent) Is Nothing) Then
                RaiseEvent CMRLFLHISTRowChanging(Me, New CMRLFLHISTRowChangeEvent(CType(e.Row,CMRLFLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CMRLFLHISTRowDeletedEvent) Is Nothing) Then
                RaiseEvent CMRLFLHISTRowDeleted(Me, New CMRLFLHISTRowChangeEvent(CType(e.Row,CMRLFLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CMRLFLHISTRowDeletingEvent) Is Nothing) Then
                RaiseEvent CMRLFLHISTRowDeleting(Me, New CMRLFLHISTRowChangeEvent(CType(e.Row,CMRLFLHISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCMRLFLHISTRow(ByVal row As CMRLFLHISTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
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
            attribute2.FixedValue = "CMRLFLHISTDataTable"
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
    Public Class CMRLFLHISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCMRLFLHIST As CMRLFLHISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCMRLFLHIST = CType(Me.Table,CMRLFLHISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNT_NUMBER() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.ACCOUNT_NUMBERColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.ACCOUNT_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONUMBER() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.CONUMBERColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.CONUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIRCNAME() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.DIRCNAMEColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.DIRCNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTLSERV() As Decimal
            Get
                Return CType(Me(Me.tableCMRLFLHIST.TOTLSERVColumn),Decimal)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.TOTLSERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYAMNT1() As Decimal
            Get
                Return CType(Me(Me.tableCMRLFLHIST.PAYAMNT1Column),Decimal)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.PAYAMNT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHNMBR() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.CASHNMBRColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.CASHNMBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TERMNMBR() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.TERMNMBRColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.TERMNMBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHREPI() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.CASHREPIColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.CASHREPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAIDDATE() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.PAIDDATEColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.PAIDDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNAME() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.BANKNAMEColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.BANKNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLLTYPE() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.COLLTYPEColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.COLLTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BILLDEPT() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.BILLDEPTColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.BILLDEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHTIME() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.CASHTIMEColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.CASHTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MULTINDC() As Decimal
            Get
                Return CType(Me(Me.tableCMRLFLHIST.MULTINDCColumn),Decimal)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.MULTINDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PMTTYPE() As Decimal
            Get
                Return CType(Me(Me.tableCMRLFLHIST.PMTTYPEColumn),Decimal)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.PMTTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHECKNBR() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.CHECKNBRColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.CHECKNBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHUSER() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.CASHUSERColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.CASHUSERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DRAWNMBR() As String
            Get
                Return CType(Me(Me.tableCMRLFLHIST.DRAWNMBRColumn),String)
            End Get
            Set
                Me(Me.tableCMRLFLHIST.DRAWNMBRColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CMRLFLHISTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CMRLFLHISTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CMRLFLHISTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CMRLFLHISTRow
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
