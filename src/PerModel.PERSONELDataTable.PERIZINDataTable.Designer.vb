Option Strict Off
Option Explicit On

Partial Public Class PerModel
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PERSONELDataTable
        Inherits Global.System.Data.TypedTableBase(Of PERSONELRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPERID = New Global.System.Data.DataColumn("PERID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERID)
            Me.columnPERADI = New Global.System.Data.DataColumn("PERADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERADI)
            Me.columnPERSOYAD = New Global.System.Data.DataColumn("PERSOYAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSOYAD)
            Me.columnPERTCNO = New Global.System.Data.DataColumn("PERTCNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERTCNO)
            Me.columnPERKIMLIKSERINO = New Global.System.Data.DataColumn("PERKIMLIKSERINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERKIMLIKSERINO)
            Me.columnPERANNEADI = New Global.System.Data.DataColumn("PERANNEADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERANNEADI)
            Me.columnPERBABAADI = New Global.System.Data.DataColumn("PERBABAADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERBABAADI)
            Me.columnPERDOGTAR = New Global.System.Data.DataColumn("PERDOGTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERDOGTAR)
            Me.columnPERDOGYER = New Global.System.Data.DataColumn("PERDOGYER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERDOGYER)
            Me.columnPERMEDENIHAL = New Global.System.Data.DataColumn("PERMEDENIHAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERMEDENIHAL)
            Me.columnPERKANGRUBU = New Global.System.Data.DataColumn("PERKANGRUBU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERKANGRUBU)
            Me.columnPERCINSIYET = New Global.System.Data.DataColumn("PERCINSIYET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERCINSIYET)
            Me.columnPERRAHATSIZLIK = New Global.System.Data.DataColumn("PERRAHATSIZLIK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERRAHATSIZLIK)
            Me.columnPERTCVATANDASI = New Global.System.Data.DataColumn("PERTCVATANDASI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERTCVATANDASI)
            Me.columnPERBANKADI = New Global.System.Data.DataColumn("PERBANKADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERBANKADI)
            Me.columnPERBANKSUBESI = New Global.System.Data.DataColumn("PERBANKSUBESI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERBANKSUBESI)
            Me.columnPERBANKHESAPNO = New Global.System.Data.DataColumn("PERBANKHESAPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERBANKHESAPNO)
            Me.columnPERBANKIBANNO = New Global.System.Data.DataColumn("PERBANKIBANNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERBANKIBANNO)
            Me.columnPERBANKSUBEKOD = New Global.System.Data.DataColumn("PERBANKSUBEKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERBANKSUBEKOD)
            Me.columnPERBANKSIGORTALILIKTURU = New Global.System.Data.DataColumn("PERBANKSIGORTALILIKTURU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERBANKSIGORTALILIKTURU)
            Me.columnPERTELNO = New Global.System.Data.DataColumn("PERTELNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERTELNO)
            Me.columnPEREPOSTA = New Global.System.Data.DataColumn("PEREPOSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEREPOSTA)
            Me.columnPERADRES = New Global.System.Data.DataColumn("PERADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERADRES)
            Me.columnPERYASADIGIIL = New Global.System.Data.DataColumn("PERYASADIGIIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYASADIGIIL)
            Me.columnPERYASADIGIILCE = New Global.System.Data.DataColumn("PERYASADIGIILCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERYASADIGIILCE)
            Me.columnPERSERVISGUZERGAH = New Global.System.Data.DataColumn("PERSERVISGUZERGAH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSERVISGUZERGAH)
            Me.columnPERASKERLIKDURUM = New Global.System.Data.DataColumn("PERASKERLIKDURUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERASKERLIKDURUM)
            Me.columnPEROGRENIMDURUMU = New Global.System.Data.DataColumn("PEROGRENIMDURUMU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROGRENIMDURUMU)
            Me.columnPERISEGIRTAR = New Global.System.Data.DataColumn("PERISEGIRTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERISEGIRTAR)
            Me.columnPERCALISTIGISUBE = New Global.System.Data.DataColumn("PERCALISTIGISUBE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERCALISTIGISUBE)
            Me.columnPERGOREV = New Global.System.Data.DataColumn("PERGOREV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERGOREV)
            Me.columnPERFIRMA = New Global.System.Data.DataColumn("PERFIRMA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERFIRMA)
            Me.columnPERDEPARTMAN = New Global.System.Data.DataColumn("PERDEPARTMAN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERDEPARTMAN)
            Me.columnPERGOREV2 = New Global.System.Data.DataColumn("PERGOREV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERGOREV2)
            Me.columnPERISTENCIKTAR = New Global.System.Data.DataColumn("PERISTENCIKTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERISTENCIKTAR)
            Me.columnPERISTENCIKISNEDENI = New Global.System.Data.DataColumn("PERISTENCIKISNEDENI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERISTENCIKISNEDENI)
            Me.columnPERDIGERMAAS = New Global.System.Data.DataColumn("PERDIGERMAAS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERDIGERMAAS)
            Me.columnPEREMEKLI = New Global.System.Data.DataColumn("PEREMEKLI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEREMEKLI)
            Me.columnPEROZURLULUK = New Global.System.Data.DataColumn("PEROZURLULUK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROZURLULUK)
            Me.columnPEROZURLULUKDER = New Global.System.Data.DataColumn("PEROZURLULUKDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROZURLULUKDER)
            Me.columnPERISTIHTAMDURUMU = New Global.System.Data.DataColumn("PERISTIHTAMDURUMU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERISTIHTAMDURUMU)
            Me.columnPERNETMAAS = New Global.System.Data.DataColumn("PERNETMAAS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERNETMAAS)
            Me.columnPEREHLIYETNO = New Global.System.Data.DataColumn("PEREHLIYETNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEREHLIYETNO)
            Me.columnPEREHLIYETSINIF = New Global.System.Data.DataColumn("PEREHLIYETSINIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEREHLIYETSINIF)
            Me.columnPEREHLIYETVERILISTAR = New Global.System.Data.DataColumn("PEREHLIYETVERILISTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEREHLIYETVERILISTAR)
            Me.columnPEROZELKOD1 = New Global.System.Data.DataColumn("PEROZELKOD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROZELKOD1)
            Me.columnPEROZELKOD2 = New Global.System.Data.DataColumn("PEROZELKOD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROZELKOD2)
            Me.columnPEROZELKOD3 = New Global.System.Data.DataColumn("PEROZELKOD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROZELKOD3)
            Me.columnPEROZELKOD4 = New Global.System.Data.DataColumn("PEROZELKOD4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROZELKOD4)
            Me.columnPEROZELKOD5 = New Global.System.Data.DataColumn("PEROZELKOD5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEROZELKOD5)
            Me.columnPERSERVISGUZERGAH2 = New Global.System.Data.DataColumn("PERSERVISGUZERGAH2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSERVISGUZERGAH2)
            Me.columnPERSABIKALI = New Global.System.Data.DataColumn("PERSABIKALI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSABIKALI)
            Me.columnPERILKISEGIRTAR = New Global.System.Data.DataColumn("PERILKISEGIRTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERILKISEGIRTAR)
            Me.columnPERANNEKIZSOYAD = New Global.System.Data.DataColumn("PERANNEKIZSOYAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERANNEKIZSOYAD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPERID}, true))
            Me.columnPERID.AutoIncrement = true
            Me.columnPERID.AutoIncrementSeed = -1
            Me.columnPERID.AutoIncrementStep = -1
            Me.columnPERID.AllowDBNull = false
            Me.columnPERID.ReadOnly = true
            Me.columnPERID.Unique = true
            Me.columnPERADI.MaxLength = 30
            Me.columnPERSOYAD.MaxLength = 30
            Me.columnPERTCNO.MaxLength = 15
            Me.columnPERKIMLIKSERINO.MaxLength = 50
            Me.columnPERANNEADI.MaxLength = 30
            Me.columnPERBABAADI.MaxLength = 30
            Me.columnPERDOGYER.MaxLength = 15
            Me.columnPERMEDENIHAL.MaxLength = 50
            Me.columnPERKANGRUBU.MaxLength = 6
            Me.columnPERCINSIYET.MaxLength = 8
            Me.columnPERBANKADI.MaxLength = 15
            Me.columnPERBANKSUBESI.MaxLength = 20
            Me.columnPERBANKHESAPNO.MaxLength = 20
            Me.columnPERBANKIBANNO.MaxLength = 30
            Me.columnPERBANKSUBEKOD.MaxLength = 20
            Me.columnPERBANKSIGORTALILIKTURU.MaxLength = 40
            Me.columnPERTELNO.MaxLength = 15
            Me.columnPEREPOSTA.MaxLength = 50
            Me.columnPERADRES.MaxLength = 100
            Me.columnPERYASADIGIIL.MaxLength = 15
            Me.columnPERYASADIGIILCE.MaxLength = 20
            Me.columnPERASKERLIKDURUM.MaxLength = 50
            Me.columnPEROGRENIMDURUMU.MaxLength = 20
            Me.columnPERGOREV2.MaxLength = 25
            Me.columnPEROZURLULUKDER.MaxLength = 15
            Me.columnPERISTIHTAMDURUMU.MaxLength = 15
            Me.columnPEREHLIYETNO.MaxLength = 40
            Me.columnPEREHLIYETSINIF.MaxLength = 10
            Me.columnPEROZELKOD1.MaxLength = 20
            Me.columnPEROZELKOD2.MaxLength = 20
            Me.columnPEROZELKOD3.MaxLength = 20
            Me.columnPEROZELKOD4.MaxLength = 20
            Me.columnPEROZELKOD5.MaxLength = 20
            Me.columnPERANNEKIZSOYAD.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPERSONELRow() As PERSONELRow
            Return CType(Me.NewRow,PERSONELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PERSONELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PERSONELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PERSONELRowChanged(Me, New PERSONELRowChangeEvent(CType(e.Row,PERSONELRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PERSONELRowChanging(Me, New PERSONELRowChangeEvent(CType(e.Row,PERSONELRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PERSONELRowDeleted(Me, New PERSONELRowChangeEvent(CType(e.Row,PERSONELRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PERSONELRowDeleting(Me, New PERSONELRowChangeEvent(CType(e.Row,PERSONELRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePERSONELRow(ByVal row As PERSONELRow)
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
            attribute2.FixedValue = "PERSONELDataTable"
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
    Partial Public Class PERIZINDataTable
        Inherits Global.System.Data.TypedTableBase(Of PERIZINRow)
        
        Private columnPERIZINID As Global.System.Data.DataColumn
        
        Private columnPERIZINPERID As Global.System.Data.DataColumn
        
        Private columnPERIZINTAR As Global.System.Data.DataColumn
        
        Private columnPERIZINTURU As Global.System.Data.DataColumn
        
        Private columnPERIZINBASTAR As Global.System.Data.DataColumn
        
        Private columnPERIZINBASSAAT As Global.System.Data.DataColumn
        
        Private columnPERIZINBITTAR As Global.System.Data.DataColumn
        
        Private columnPERIZINBITSAAT As Global.System.Data.DataColumn
        
        Private columnPERIZINTOPSURE As Global.System.Data.DataColumn
        
        Private columnPERIZINTEL As Global.System.Data.DataColumn
        
        Private columnPERIZINTEL2 As Global.System.Data.DataColumn
        
        Private columnPERIZINADRES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PERIZIN"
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
        Public ReadOnly Property PERIZINIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINPERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINPERID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINTURUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINTURU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINBASTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINBASTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINBASSAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINBASSAAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINBITTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINBITTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINBITSAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINBITSAAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINTOPSUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINTOPSURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINTEL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINTEL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERIZINADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIZINADRES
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PERIZINRow
            Get
                Return CType(Me.Rows(index),PERIZINRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PERIZINRowChanging As PERIZINRowChangeEventHandler
        
    End Class
    
End Class
