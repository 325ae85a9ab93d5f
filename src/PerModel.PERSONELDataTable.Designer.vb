Option Strict Off
Option Explicit On

Partial Public Class PerModel
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PERSONELDataTable
        Inherits Global.System.Data.TypedTableBase(Of PERSONELRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERGOREVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERGOREV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERFIRMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERFIRMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERDEPARTMANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERDEPARTMAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERGOREV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERGOREV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERISTENCIKTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERISTENCIKTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERISTENCIKISNEDENIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERISTENCIKISNEDENI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERDIGERMAASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERDIGERMAAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEREMEKLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEREMEKLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEROZURLULUKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEROZURLULUK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEROZURLULUKDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEROZURLULUKDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERISTIHTAMDURUMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERISTIHTAMDURUMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERNETMAASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERNETMAAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEREHLIYETNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEREHLIYETNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEREHLIYETSINIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEREHLIYETSINIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEREHLIYETVERILISTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEREHLIYETVERILISTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEROZELKOD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEROZELKOD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEROZELKOD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEROZELKOD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEROZELKOD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEROZELKOD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEROZELKOD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEROZELKOD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEROZELKOD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEROZELKOD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERSERVISGUZERGAH2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSERVISGUZERGAH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERSABIKALIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSABIKALI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERILKISEGIRTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERILKISEGIRTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PERANNEKIZSOYADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERANNEKIZSOYAD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PERSONELRow
            Get
                Return CType(Me.Rows(index),PERSONELRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPERSONELRow(ByVal row As PERSONELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPERSONELRow( _
                    ByVal PERADI As String,  _
                    ByVal PERSOYAD As String,  _
                    ByVal PERTCNO As String,  _
                    ByVal PERKIMLIKSERINO As String,  _
                    ByVal PERANNEADI As String,  _
                    ByVal PERBABAADI As String,  _
                    ByVal PERDOGTAR As Date,  _
                    ByVal PERDOGYER As String,  _
                    ByVal PERMEDENIHAL As String,  _
                    ByVal PERKANGRUBU As String,  _
                    ByVal PERCINSIYET As String,  _
                    ByVal PERRAHATSIZLIK As Boolean,  _
                    ByVal PERTCVATANDASI As Boolean,  _
                    ByVal PERBANKADI As String,  _
                    ByVal PERBANKSUBESI As String,  _
                    ByVal PERBANKHESAPNO As String,  _
                    ByVal PERBANKIBANNO As String,  _
                    ByVal PERBANKSUBEKOD As String,  _
                    ByVal PERBANKSIGORTALILIKTURU As String,  _
                    ByVal PERTELNO As String,  _
                    ByVal PEREPOSTA As String,  _
                    ByVal PERADRES As String,  _
                    ByVal PERYASADIGIIL As String,  _
                    ByVal PERYASADIGIILCE As String,  _
                    ByVal PERSERVISGUZERGAH As Integer,  _
                    ByVal PERASKERLIKDURUM As String,  _
                    ByVal PEROGRENIMDURUMU As String,  _
                    ByVal PERISEGIRTAR As Date,  _
                    ByVal PERCALISTIGISUBE As Integer,  _
                    ByVal PERGOREV As Integer,  _
                    ByVal PERFIRMA As Integer,  _
                    ByVal PERDEPARTMAN As Integer,  _
                    ByVal PERGOREV2 As String,  _
                    ByVal PERISTENCIKTAR As Date,  _
                    ByVal PERISTENCIKISNEDENI As Integer,  _
                    ByVal PERDIGERMAAS As Decimal,  _
                    ByVal PEREMEKLI As Boolean,  _
                    ByVal PEROZURLULUK As Boolean,  _
                    ByVal PEROZURLULUKDER As String,  _
                    ByVal PERISTIHTAMDURUMU As String,  _
                    ByVal PERNETMAAS As Decimal,  _
                    ByVal PEREHLIYETNO As String,  _
                    ByVal PEREHLIYETSINIF As String,  _
                    ByVal PEREHLIYETVERILISTAR As Date,  _
                    ByVal PEROZELKOD1 As String,  _
                    ByVal PEROZELKOD2 As String,  _
                    ByVal PEROZELKOD3 As String,  _
                    ByVal PEROZELKOD4 As String,  _
                    ByVal PEROZELKOD5 As String,  _
                    ByVal PERSERVISGUZERGAH2 As Integer,  _
                    ByVal PERSABIKALI As Boolean,  _
                    ByVal PERILKISEGIRTAR As Date,  _
                    ByVal PERANNEKIZSOYAD As String) As PERSONELRow
            Dim rowPERSONELRow As PERSONELRow = CType(Me.NewRow,PERSONELRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PERADI, PERSOYAD, PERTCNO, PERKIMLIKSERINO, PERANNEADI, PERBABAADI, PERDOGTAR, PERDOGYER, PERMEDENIHAL, PERKANGRUBU, PERCINSIYET, PERRAHATSIZLIK, PERTCVATANDASI, PERBANKADI, PERBANKSUBESI, PERBANKHESAPNO, PERBANKIBANNO, PERBANKSUBEKOD, PERBANKSIGORTALILIKTURU, PERTELNO, PEREPOSTA, PERADRES, PERYASADIGIIL, PERYASADIGIILCE, PERSERVISGUZERGAH, PERASKERLIKDURUM, PEROGRENIMDURUMU, PERISEGIRTAR, PERCALISTIGISUBE, PERGOREV, PERFIRMA, PERDEPARTMAN, PERGOREV2, PERISTENCIKTAR, PERISTENCIKISNEDENI, PERDIGERMAAS, PEREMEKLI, PEROZURLULUK, PEROZURLULUKDER, PERISTIHTAMDURUMU, PERNETMAAS, PEREHLIYETNO, PEREHLIYETSINIF, PEREHLIYETVERILISTAR, PEROZELKOD1, PEROZELKOD2, PEROZELKOD3, PEROZELKOD4, PEROZELKOD5, PERSERVISGUZERGAH2, PERSABIKALI, PERILKISEGIRTAR, PERANNEKIZSOYAD}
            rowPERSONELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPERSONELRow)
            Return rowPERSONELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPERID(ByVal PERID As Integer) As PERSONELRow
            Return CType(Me.Rows.Find(New Object() {PERID}),PERSONELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PERSONELDataTable = CType(MyBase.Clone,PERSONELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PERSONELDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPERID = MyBase.Columns("PERID")
            Me.columnPERADI = MyBase.Columns("PERADI")
            Me.columnPERSOYAD = MyBase.Columns("PERSOYAD")
            Me.columnPERTCNO = MyBase.Columns("PERTCNO")
            Me.columnPERKIMLIKSERINO = MyBase.Columns("PERKIMLIKSERINO")
            Me.columnPERANNEADI = MyBase.Columns("PERANNEADI")
            Me.columnPERBABAADI = MyBase.Columns("PERBABAADI")
            Me.columnPERDOGTAR = MyBase.Columns("PERDOGTAR")
            Me.columnPERDOGYER = MyBase.Columns("PERDOGYER")
            Me.columnPERMEDENIHAL = MyBase.Columns("PERMEDENIHAL")
            Me.columnPERKANGRUBU = MyBase.Columns("PERKANGRUBU")
            Me.columnPERCINSIYET = MyBase.Columns("PERCINSIYET")
            Me.columnPERRAHATSIZLIK = MyBase.Columns("PERRAHATSIZLIK")
            Me.columnPERTCVATANDASI = MyBase.Columns("PERTCVATANDASI")
            Me.columnPERBANKADI = MyBase.Columns("PERBANKADI")
            Me.columnPERBANKSUBESI = MyBase.Columns("PERBANKSUBESI")
            Me.columnPERBANKHESAPNO = MyBase.Columns("PERBANKHESAPNO")
            Me.columnPERBANKIBANNO = MyBase.Columns("PERBANKIBANNO")
            Me.columnPERBANKSUBEKOD = MyBase.Columns("PERBANKSUBEKOD")
            Me.columnPERBANKSIGORTALILIKTURU = MyBase.Columns("PERBANKSIGORTALILIKTURU")
            Me.columnPERTELNO = MyBase.Columns("PERTELNO")
            Me.columnPEREPOSTA = MyBase.Columns("PEREPOSTA")
            Me.columnPERADRES = MyBase.Columns("PERADRES")
            Me.columnPERYASADIGIIL = MyBase.Columns("PERYASADIGIIL")
            Me.columnPERYASADIGIILCE = MyBase.Columns("PERYASADIGIILCE")
            Me.columnPERSERVISGUZERGAH = MyBase.Columns("PERSERVISGUZERGAH")
            Me.columnPERASKERLIKDURUM = MyBase.Columns("PERASKERLIKDURUM")
            Me.columnPEROGRENIMDURUMU = MyBase.Columns("PEROGRENIMDURUMU")
            Me.columnPERISEGIRTAR = MyBase.Columns("PERISEGIRTAR")
            Me.columnPERCALISTIGISUBE = MyBase.Columns("PERCALISTIGISUBE")
            Me.columnPERGOREV = MyBase.Columns("PERGOREV")
            Me.columnPERFIRMA = MyBase.Columns("PERFIRMA")
            Me.columnPERDEPARTMAN = MyBase.Columns("PERDEPARTMAN")
            Me.columnPERGOREV2 = MyBase.Columns("PERGOREV2")
            Me.columnPERISTENCIKTAR = MyBase.Columns("PERISTENCIKTAR")
            Me.columnPERISTENCIKISNEDENI = MyBase.Columns("PERISTENCIKISNEDENI")
            Me.columnPERDIGERMAAS = MyBase.Columns("PERDIGERMAAS")
            Me.columnPEREMEKLI = MyBase.Columns("PEREMEKLI")
            Me.columnPEROZURLULUK = MyBase.Columns("PEROZURLULUK")
            Me.columnPEROZURLULUKDER = MyBase.Columns("PEROZURLULUKDER")
            Me.columnPERISTIHTAMDURUMU = MyBase.Columns("PERISTIHTAMDURUMU")
            Me.columnPERNETMAAS = MyBase.Columns("PERNETMAAS")
            Me.columnPEREHLIYETNO = MyBase.Columns("PEREHLIYETNO")
            Me.columnPEREHLIYETSINIF = MyBase.Columns("PEREHLIYETSINIF")
            Me.columnPEREHLIYETVERILISTAR = MyBase.Columns("PEREHLIYETVERILISTAR")
            Me.columnPEROZELKOD1 = MyBase.Columns("PEROZELKOD1")
            Me.columnPEROZELKOD2 = MyBase.Columns("PEROZELKOD2")
            Me.columnPEROZELKOD3 = MyBase.Columns("PEROZELKOD3")
            Me.columnPEROZELKOD4 = MyBase.Columns("PEROZELKOD4")
            Me.columnPEROZELKOD5 = MyBase.Columns("PEROZELKOD5")
            Me.columnPERSERVISGUZERGAH2 = MyBase.Columns("PERSERVISGUZERGAH2")
            Me.columnPERSABIKALI = MyBase.Columns("PERSABIKALI")
            Me.columnPERILKISEGIRTAR = MyBase.Columns("PERILKISEGIRTAR")
            Me.columnPERANNEKIZSOYAD = MyBase.Columns("PERANNEKIZSOYAD")
        End Sub
        
    End Class
    
End Class
