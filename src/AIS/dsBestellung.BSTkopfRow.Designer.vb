Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WerbungRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARMAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableWerbung.ARMACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARMAC in Tabelle Werbung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWerbung.ARMACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAKUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableWerbung.MAKURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MAKUR in Tabelle Werbung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWerbung.MAKURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bez() As String
            Get
                Return CType(Me(Me.tableWerbung.bezColumn),String)
            End Get
            Set
                Me(Me.tableWerbung.bezColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableWerbung.ARNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARNAME in Tabelle Werbung ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWerbung.ARNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property var() As Long
            Get
                Return CType(Me(Me.tableWerbung.varColumn),Long)
            End Get
            Set
                Me(Me.tableWerbung.varColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property farbe() As Long
            Get
                Return CType(Me(Me.tableWerbung.farbeColumn),Long)
            End Get
            Set
                Me(Me.tableWerbung.farbeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grotab() As Long
            Get
                Return CType(Me(Me.tableWerbung.grotabColumn),Long)
            End Get
            Set
                Me(Me.tableWerbung.grotabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property liefdatvon() As Date
            Get
                Return CType(Me(Me.tableWerbung.liefdatvonColumn),Date)
            End Get
            Set
                Me(Me.tableWerbung.liefdatvonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prs() As Decimal
            Get
                Return CType(Me(Me.tableWerbung.prsColumn),Decimal)
            End Get
            Set
                Me(Me.tableWerbung.prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mng() As Decimal
            Get
                Return CType(Me(Me.tableWerbung.mngColumn),Decimal)
            End Get
            Set
                Me(Me.tableWerbung.mngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSABEZNull() As Boolean
            Return Me.IsNull(Me.tableWerbung.SABEZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSABEZNull()
            Me(Me.tableWerbung.SABEZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKOLNull() As Boolean
            Return Me.IsNull(Me.tableWerbung.KOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKOLNull()
            Me(Me.tableWerbung.KOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARMACNull() As Boolean
            Return Me.IsNull(Me.tableWerbung.ARMACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARMACNull()
            Me(Me.tableWerbung.ARMACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMAKURNull() As Boolean
            Return Me.IsNull(Me.tableWerbung.MAKURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMAKURNull()
            Me(Me.tableWerbung.MAKURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARNAMENull() As Boolean
            Return Me.IsNull(Me.tableWerbung.ARNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARNAMENull()
            Me(Me.tableWerbung.ARNAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BSTkopfRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBSTkopf = CType(Me.Table,BSTkopfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKUSR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKUSRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKUSR in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKUSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKFIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKFIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKFIR in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKFIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKBST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKBSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKBST in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKBSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKBSTART() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKBSTARTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKBSTART in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKBSTARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKPBR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKPBRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKPBR in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKPBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKVTR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKVTRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKVTR in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKVTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKVBN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKVBNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKVBN in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKVBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKDN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKDNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKDN in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKWAE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKWAEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKWAE in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKWAEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKAEW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKAEWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKAEW in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKAEWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKGESCHLKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKGESCHLKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKGESCHLKZ in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKGESCHLKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKDWDATV() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKDWDATVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKDWDATV in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKDWDATVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKDWDATB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKDWDATBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKDWDATB in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKDWDATBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKZNACHLIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKZNACHLIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKZNACHLIF in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKZNACHLIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKAUSLIFDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKAUSLIFDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKAUSLIFDAT in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKAUSLIFDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKVALUTADAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKVALUTADATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKVALUTADAT in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKVALUTADATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKVALUTATAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKVALUTATAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKVALUTATAGE in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKVALUTATAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKDAUFNR() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKDAUFNRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKDAUFNR in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKDAUFNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKZNEUKDN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKZNEUKDNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKZNEUKDN in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKZNEUKDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKZNEULIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKZNEULIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKZNEULIF in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKZNEULIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKZVORORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKZVORORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKZVORORDER in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKZVORORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKZMANTFR() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKZMANTFRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKZMANTFR in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKZMANTFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKZMANPRC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKZMANPRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKZMANPRC in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKZMANPRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKERFDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKERFDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKERFDAT in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKERFDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKZSTATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBSTkopf.BKKZSTATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKZSTATUS in Tabelle BSTkopf ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTkopf.BKKZSTATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBKUSRNull() As Boolean
            Return Me.IsNull(Me.tableBSTkopf.BKUSRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBKUSRNull()
            Me(Me.tableBSTkopf.BKUSRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBKFIRNull() As Boolean
            Return Me.IsNull(Me.tableBSTkopf.BKFIRColumn)
        End Function
        
    End Class
    
End Class
End Namespace
