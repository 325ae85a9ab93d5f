Option Strict Off
Option Explicit On

Partial Public Class PerModel
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PERYAKINLIKDataTable
        Inherits Global.System.Data.TypedTableBase(Of PERYAKINLIKRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERYAKINLIKRowChanged As PERYAKINLIKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERYAKINLIKRowDeleting As PERYAKINLIKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERYAKINLIKRowDeleted As PERYAKINLIKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPERYAKINLIKRow(ByVal row As PERYAKINLIKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPERYAKINLIKRow( _
                    ByVal PERYAKPERID As Integer,  _
                    ByVal PERYAKADI As String,  _
                    ByVal PERYAKSOYAD As String,  _
                    ByVal PERYAKTCNO As String,  _
                    ByVal PERYAKEPOSTA As String,  _
                    ByVal PERYAKTELNO As String,  _
                    ByVal PERYAKOGRENIMDURUMU As String,  _
                    ByVal PERYAKYAKINLIGI As String,  _
                    ByVal PERYAKDER As String,  _
                    ByVal PERYAKCALDURUM As Boolean,  _
                    ByVal PERYAKGELDURUM As Boolean,  _
                    ByVal PERYAKCINSIYET As String,  _
                    ByVal PERYAKKANGRUP As String,  _
                    ByVal PERYAKDOGTAR As Date,  _
                    ByVal AGI As Boolean) As PERYAKINLIKRow
            Dim rowPERYAKINLIKRow As PERYAKINLIKRow = CType(Me.NewRow,PERYAKINLIKRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PERYAKPERID, PERYAKADI, PERYAKSOYAD, PERYAKTCNO, PERYAKEPOSTA, PERYAKTELNO, PERYAKOGRENIMDURUMU, PERYAKYAKINLIGI, PERYAKDER, PERYAKCALDURUM, PERYAKGELDURUM, PERYAKCINSIYET, PERYAKKANGRUP, PERYAKDOGTAR, AGI}
            rowPERYAKINLIKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPERYAKINLIKRow)
            Return rowPERYAKINLIKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPERYAKID(ByVal PERYAKID As Integer) As PERYAKINLIKRow
            Return CType(Me.Rows.Find(New Object() {PERYAKID}),PERYAKINLIKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PERYAKINLIKDataTable = CType(MyBase.Clone,PERYAKINLIKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PERYAKINLIKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPERYAKID = MyBase.Columns("PERYAKID")
            Me.columnPERYAKPERID = MyBase.Columns("PERYAKPERID")
            Me.columnPERYAKADI = MyBase.Columns("PERYAKADI")
            Me.columnPERYAKSOYAD = MyBase.Columns("PERYAKSOYAD")
            Me.columnPERYAKTCNO = MyBase.Columns("PERYAKTCNO")
            Me.columnPERYAKEPOSTA = MyBase.Columns("PERYAKEPOSTA")
            Me.columnPERYAKTELNO = MyBase.Columns("PERYAKTELNO")
            Me.columnPERYAKOGRENIMDURUMU = MyBase.Columns("PERYAKOGRENIMDURUMU")
            Me.columnPERYAKYAKINLIGI = MyBase.Columns("PERYAKYAKINLIGI")
            Me.columnPERYAKDER = MyBase.Columns("PERYAKDER")
            Me.columnPERYAKCALDURUM = MyBase.Columns("PERYAKCALDURUM")
            Me.columnPERYAKGELDURUM = MyBase.Columns("PERYAKGELDURUM")
            Me.columnPERYAKCINSIYET = MyBase.Columns("PERYAKCINSIYET")
            Me.columnPERYAKKANGRUP = MyBase.Columns("PERYAKKANGRUP")
            Me.columnPERYAKDOGTAR = MyBase.Columns("PERYAKDOGTAR")
            Me.columnAGI = MyBase.Columns("AGI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPERYAKID = New Global.System.Data.DataColumn("PERYAKID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKID)
            Me.columnPERYAKPERID = New Global.System.Data.DataColumn("PERYAKPERID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKPERID)
            Me.columnPERYAKADI = New Global.System.Data.DataColumn("PERYAKADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKADI)
            Me.columnPERYAKSOYAD = New Global.System.Data.DataColumn("PERYAKSOYAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKSOYAD)
            Me.columnPERYAKTCNO = New Global.System.Data.DataColumn("PERYAKTCNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKTCNO)
            Me.columnPERYAKEPOSTA = New Global.System.Data.DataColumn("PERYAKEPOSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKEPOSTA)
            Me.columnPERYAKTELNO = New Global.System.Data.DataColumn("PERYAKTELNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKTELNO)
            Me.columnPERYAKOGRENIMDURUMU = New Global.System.Data.DataColumn("PERYAKOGRENIMDURUMU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKOGRENIMDURUMU)
            Me.columnPERYAKYAKINLIGI = New Global.System.Data.DataColumn("PERYAKYAKINLIGI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKYAKINLIGI)
            Me.columnPERYAKDER = New Global.System.Data.DataColumn("PERYAKDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKDER)
            Me.columnPERYAKCALDURUM = New Global.System.Data.DataColumn("PERYAKCALDURUM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKCALDURUM)
            Me.columnPERYAKGELDURUM = New Global.System.Data.DataColumn("PERYAKGELDURUM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKGELDURUM)
            Me.columnPERYAKCINSIYET = New Global.System.Data.DataColumn("PERYAKCINSIYET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKCINSIYET)
            Me.columnPERYAKKANGRUP = New Global.System.Data.DataColumn("PERYAKKANGRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKKANGRUP)
            Me.columnPERYAKDOGTAR = New Global.System.Data.DataColumn("PERYAKDOGTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYAKDOGTAR)
            Me.columnAGI = New Global.System.Data.DataColumn("AGI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGI)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPERYAKID}, true))
            Me.columnPERYAKID.AutoIncrement = true
            Me.columnPERYAKID.AutoIncrementSeed = -1
            Me.columnPERYAKID.AutoIncrementStep = -1
            Me.columnPERYAKID.AllowDBNull = false
            Me.columnPERYAKID.ReadOnly = true
            Me.columnPERYAKID.Unique = true
            Me.columnPERYAKADI.MaxLength = 30
            Me.columnPERYAKSOYAD.MaxLength = 30
            Me.columnPERYAKTCNO.MaxLength = 30
            Me.columnPERYAKEPOSTA.MaxLength = 50
            Me.columnPERYAKTELNO.MaxLength = 30
            Me.columnPERYAKOGRENIMDURUMU.MaxLength = 20
            Me.columnPERYAKYAKINLIGI.MaxLength = 10
            Me.columnPERYAKDER.MaxLength = 15
            Me.columnPERYAKCINSIYET.MaxLength = 5
            Me.columnPERYAKKANGRUP.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPERYAKINLIKRow() As PERYAKINLIKRow
            Return CType(Me.NewRow,PERYAKINLIKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PERYAKINLIKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PERYAKINLIKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PERYAKINLIKRowChangedEvent) Is Nothing) Then
                RaiseEvent PERYAKINLIKRowChanged(Me, New PERYAKINLIKRowChangeEvent(CType(e.Row,PERYAKINLIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PERYAKINLIKRowChangingEvent) Is Nothing) Then
                RaiseEvent PERYAKINLIKRowChanging(Me, New PERYAKINLIKRowChangeEvent(CType(e.Row,PERYAKINLIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PERYAKINLIKRowDeletedEvent) Is Nothing) Then
                RaiseEvent PERYAKINLIKRowDeleted(Me, New PERYAKINLIKRowChangeEvent(CType(e.Row,PERYAKINLIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PERYAKINLIKRowDeletingEvent) Is Nothing) Then
                RaiseEvent PERYAKINLIKRowDeleting(Me, New PERYAKINLIKRowChangeEvent(CType(e.Row,PERYAKINLIKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePERYAKINLIKRow(ByVal row As PERYAKINLIKRow)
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
            attribute2.FixedValue = "PERYAKINLIKDataTable"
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
    Partial Public Class PERSONELRow
        Inherits Global.System.Data.DataRow
        
        Private tablePERSONEL As PERSONELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePERSONEL = CType(Me.Table,PERSONELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERID() As Integer
            Get
                Return CType(Me(Me.tablePERSONEL.PERIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePERSONEL.PERIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERADI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERADI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERSOYAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERSOYADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERSOYAD' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERSOYADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERTCNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERTCNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERTCNO' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERTCNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERKIMLIKSERINO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERKIMLIKSERINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERKIMLIKSERINO' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERKIMLIKSERINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERANNEADI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERANNEADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERANNEADI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERANNEADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERBABAADI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERBABAADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERBABAADI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERBABAADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERDOGTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERDOGTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERDOGTAR' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERDOGTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERDOGYER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERDOGYERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERDOGYER' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERDOGYERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERMEDENIHAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERMEDENIHALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERMEDENIHAL' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERMEDENIHALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERKANGRUBU() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERKANGRUBUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERKANGRUBU' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERKANGRUBUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERCINSIYET() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERCINSIYETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERCINSIYET' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERCINSIYETColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
