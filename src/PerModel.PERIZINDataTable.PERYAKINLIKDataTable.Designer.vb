Option Strict Off
Option Explicit On

Partial Public Class PerModel
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PERIZINDataTable
        Inherits Global.System.Data.TypedTableBase(Of PERIZINRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERIZINRowChanged As PERIZINRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERIZINRowDeleting As PERIZINRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERIZINRowDeleted As PERIZINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPERIZINRow(ByVal row As PERIZINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPERIZINRow( _
                    ByVal PERIZINPERID As Integer,  _
                    ByVal PERIZINTAR As Date,  _
                    ByVal PERIZINTURU As Integer,  _
                    ByVal PERIZINBASTAR As Date,  _
                    ByVal PERIZINBASSAAT As System.TimeSpan,  _
                    ByVal PERIZINBITTAR As Date,  _
                    ByVal PERIZINBITSAAT As System.TimeSpan,  _
                    ByVal PERIZINTOPSURE As String,  _
                    ByVal PERIZINTEL As String,  _
                    ByVal PERIZINTEL2 As String,  _
                    ByVal PERIZINADRES As String) As PERIZINRow
            Dim rowPERIZINRow As PERIZINRow = CType(Me.NewRow,PERIZINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PERIZINPERID, PERIZINTAR, PERIZINTURU, PERIZINBASTAR, PERIZINBASSAAT, PERIZINBITTAR, PERIZINBITSAAT, PERIZINTOPSURE, PERIZINTEL, PERIZINTEL2, PERIZINADRES}
            rowPERIZINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPERIZINRow)
            Return rowPERIZINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPERIZINID(ByVal PERIZINID As Integer) As PERIZINRow
            Return CType(Me.Rows.Find(New Object() {PERIZINID}),PERIZINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PERIZINDataTable = CType(MyBase.Clone,PERIZINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PERIZINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPERIZINID = MyBase.Columns("PERIZINID")
            Me.columnPERIZINPERID = MyBase.Columns("PERIZINPERID")
            Me.columnPERIZINTAR = MyBase.Columns("PERIZINTAR")
            Me.columnPERIZINTURU = MyBase.Columns("PERIZINTURU")
            Me.columnPERIZINBASTAR = MyBase.Columns("PERIZINBASTAR")
            Me.columnPERIZINBASSAAT = MyBase.Columns("PERIZINBASSAAT")
            Me.columnPERIZINBITTAR = MyBase.Columns("PERIZINBITTAR")
            Me.columnPERIZINBITSAAT = MyBase.Columns("PERIZINBITSAAT")
            Me.columnPERIZINTOPSURE = MyBase.Columns("PERIZINTOPSURE")
            Me.columnPERIZINTEL = MyBase.Columns("PERIZINTEL")
            Me.columnPERIZINTEL2 = MyBase.Columns("PERIZINTEL2")
            Me.columnPERIZINADRES = MyBase.Columns("PERIZINADRES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPERIZINID = New Global.System.Data.DataColumn("PERIZINID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINID)
            Me.columnPERIZINPERID = New Global.System.Data.DataColumn("PERIZINPERID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINPERID)
            Me.columnPERIZINTAR = New Global.System.Data.DataColumn("PERIZINTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINTAR)
            Me.columnPERIZINTURU = New Global.System.Data.DataColumn("PERIZINTURU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINTURU)
            Me.columnPERIZINBASTAR = New Global.System.Data.DataColumn("PERIZINBASTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINBASTAR)
            Me.columnPERIZINBASSAAT = New Global.System.Data.DataColumn("PERIZINBASSAAT", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINBASSAAT)
            Me.columnPERIZINBITTAR = New Global.System.Data.DataColumn("PERIZINBITTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINBITTAR)
            Me.columnPERIZINBITSAAT = New Global.System.Data.DataColumn("PERIZINBITSAAT", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINBITSAAT)
            Me.columnPERIZINTOPSURE = New Global.System.Data.DataColumn("PERIZINTOPSURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINTOPSURE)
            Me.columnPERIZINTEL = New Global.System.Data.DataColumn("PERIZINTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINTEL)
            Me.columnPERIZINTEL2 = New Global.System.Data.DataColumn("PERIZINTEL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINTEL2)
            Me.columnPERIZINADRES = New Global.System.Data.DataColumn("PERIZINADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIZINADRES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPERIZINID}, true))
            Me.columnPERIZINID.AutoIncrement = true
            Me.columnPERIZINID.AutoIncrementSeed = -1
            Me.columnPERIZINID.AutoIncrementStep = -1
            Me.columnPERIZINID.AllowDBNull = false
            Me.columnPERIZINID.ReadOnly = true
            Me.columnPERIZINID.Unique = true
            Me.columnPERIZINTOPSURE.MaxLength = 40
            Me.columnPERIZINTEL.MaxLength = 40
            Me.columnPERIZINTEL2.MaxLength = 40
            Me.columnPERIZINADRES.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPERIZINRow() As PERIZINRow
            Return CType(Me.NewRow,PERIZINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PERIZINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PERIZINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PERIZINRowChanged(Me, New PERIZINRowChangeEvent(CType(e.Row,PERIZINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PERIZINRowChanging(Me, New PERIZINRowChangeEvent(CType(e.Row,PERIZINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PERIZINRowDeleted(Me, New PERIZINRowChangeEvent(CType(e.Row,PERIZINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PERIZINRowDeleting(Me, New PERIZINRowChangeEvent(CType(e.Row,PERIZINRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePERIZINRow(ByVal row As PERIZINRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PerModel = New PerModel()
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
            attribute2.FixedValue = "PERIZINDataTable"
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
    Partial Public Class PERYAKINLIKDataTable
        Inherits Global.System.Data.TypedTableBase(Of PERYAKINLIKRow)
        
        Private columnPERYAKID As Global.System.Data.DataColumn
        
        Private columnPERYAKPERID As Global.System.Data.DataColumn
        
        Private columnPERYAKADI As Global.System.Data.DataColumn
        
        Private columnPERYAKSOYAD As Global.System.Data.DataColumn
        
        Private columnPERYAKTCNO As Global.System.Data.DataColumn
        
        Private columnPERYAKEPOSTA As Global.System.Data.DataColumn
        
        Private columnPERYAKTELNO As Global.System.Data.DataColumn
        
        Private columnPERYAKOGRENIMDURUMU As Global.System.Data.DataColumn
        
        Private columnPERYAKYAKINLIGI As Global.System.Data.DataColumn
        
        Private columnPERYAKDER As Global.System.Data.DataColumn
        
        Private columnPERYAKCALDURUM As Global.System.Data.DataColumn
        
        Private columnPERYAKGELDURUM As Global.System.Data.DataColumn
        
        Private columnPERYAKCINSIYET As Global.System.Data.DataColumn
        
        Private columnPERYAKKANGRUP As Global.System.Data.DataColumn
        
        Private columnPERYAKDOGTAR As Global.System.Data.DataColumn
        
        Private columnAGI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PERYAKINLIK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKPERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKPERID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKSOYADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKSOYAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKTCNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKTCNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKEPOSTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKEPOSTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKTELNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKTELNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKOGRENIMDURUMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKOGRENIMDURUMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKYAKINLIGIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKYAKINLIGI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKCALDURUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKCALDURUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKGELDURUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKGELDURUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKCINSIYETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKCINSIYET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKKANGRUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKKANGRUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERYAKDOGTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERYAKDOGTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AGIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PERYAKINLIKRow
            Get
                Return CType(Me.Rows(index),PERYAKINLIKRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERYAKINLIKRowChanging As PERYAKINLIKRowChangeEventHandler
        
    End Class
    
End Class
