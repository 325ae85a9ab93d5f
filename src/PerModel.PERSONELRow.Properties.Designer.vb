Option Strict Off
Option Explicit On

Partial Public Class PerModel
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PERSONELRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERRAHATSIZLIK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERRAHATSIZLIKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERRAHATSIZLIK' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERRAHATSIZLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERTCVATANDASI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERTCVATANDASIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERTCVATANDASI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERTCVATANDASIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERBANKADI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERBANKADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERBANKADI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERBANKADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERBANKSUBESI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERBANKSUBESIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERBANKSUBESI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERBANKSUBESIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERBANKHESAPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERBANKHESAPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERBANKHESAPNO' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERBANKHESAPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERBANKIBANNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERBANKIBANNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERBANKIBANNO' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERBANKIBANNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERBANKSUBEKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERBANKSUBEKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERBANKSUBEKOD' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERBANKSUBEKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERBANKSIGORTALILIKTURU() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERBANKSIGORTALILIKTURUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERBANKSIGORTALILIKTURU' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERBANKSIGORTALILIKTURUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERTELNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERTELNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERTELNO' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERTELNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEREPOSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEREPOSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEREPOSTA' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEREPOSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERADRES' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERYASADIGIIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERYASADIGIILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERYASADIGIIL' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERYASADIGIILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERYASADIGIILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERYASADIGIILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERYASADIGIILCE' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERYASADIGIILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERSERVISGUZERGAH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERSERVISGUZERGAHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERSERVISGUZERGAH' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERSERVISGUZERGAHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERASKERLIKDURUM() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERASKERLIKDURUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERASKERLIKDURUM' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERASKERLIKDURUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEROGRENIMDURUMU() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEROGRENIMDURUMUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEROGRENIMDURUMU' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEROGRENIMDURUMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERISEGIRTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERISEGIRTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERISEGIRTAR' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERISEGIRTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERCALISTIGISUBE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERCALISTIGISUBEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERCALISTIGISUBE' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERCALISTIGISUBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERGOREV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERGOREVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERGOREV' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERGOREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERFIRMA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERFIRMAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERFIRMA' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERFIRMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERDEPARTMAN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERDEPARTMANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERDEPARTMAN' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERDEPARTMANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERGOREV2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERGOREV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERGOREV2' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERGOREV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERISTENCIKTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERISTENCIKTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERISTENCIKTAR' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERISTENCIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERISTENCIKISNEDENI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERISTENCIKISNEDENIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERISTENCIKISNEDENI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERISTENCIKISNEDENIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERDIGERMAAS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERDIGERMAASColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERDIGERMAAS' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERDIGERMAASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEREMEKLI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEREMEKLIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEREMEKLI' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEREMEKLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEROZURLULUK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEROZURLULUKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEROZURLULUK' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEROZURLULUKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEROZURLULUKDER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEROZURLULUKDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEROZURLULUKDER' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEROZURLULUKDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERISTIHTAMDURUMU() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERISTIHTAMDURUMUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERISTIHTAMDURUMU' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERISTIHTAMDURUMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERNETMAAS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PERNETMAASColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERNETMAAS' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PERNETMAASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEREHLIYETNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEREHLIYETNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEREHLIYETNO' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEREHLIYETNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEREHLIYETSINIF() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEREHLIYETSINIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEREHLIYETSINIF' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEREHLIYETSINIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEREHLIYETVERILISTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEREHLIYETVERILISTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEREHLIYETVERILISTAR' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEREHLIYETVERILISTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEROZELKOD1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEROZELKOD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEROZELKOD1' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEROZELKOD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEROZELKOD2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEROZELKOD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEROZELKOD2' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEROZELKOD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEROZELKOD3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONEL.PEROZELKOD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEROZELKOD3' in table 'PERSONEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONEL.PEROZELKOD3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
