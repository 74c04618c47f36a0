Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AufPosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAP2CUPNull() As Boolean
            Return Me.IsNull(Me.tableAufPos.AP2CUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAP2CUPNull()
            Me(Me.tableAufPos.AP2CUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPMNGNull() As Boolean
            Return Me.IsNull(Me.tableAufPos.APMNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPMNGNull()
            Me(Me.tableAufPos.APMNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPFAKTMNGNull() As Boolean
            Return Me.IsNull(Me.tableAufPos.APFAKTMNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPFAKTMNGNull()
            Me(Me.tableAufPos.APFAKTMNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPLPREURNull() As Boolean
            Return Me.IsNull(Me.tableAufPos.APLPREURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPLPREURNull()
            Me(Me.tableAufPos.APLPREURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPEURNull() As Boolean
            Return Me.IsNull(Me.tableAufPos.APEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPEURNull()
            Me(Me.tableAufPos.APEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPWAENull() As Boolean
            Return Me.IsNull(Me.tableAufPos.APWAEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPWAENull()
            Me(Me.tableAufPos.APWAEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBILD_PFADNull() As Boolean
            Return Me.IsNull(Me.tableAufPos.BILD_PFADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBILD_PFADNull()
            Me(Me.tableAufPos.BILD_PFADColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OffeneAufposRow
        Inherits Global.System.Data.DataRow
        
        Private tableOffeneAufpos As OffeneAufposDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOffeneAufpos = CType(Me.Table,OffeneAufposDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKBESTDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AKBESTDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKBESTDAT in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AKBESTDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKFIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AKFIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKFIR in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AKFIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2PBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2PBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2PBR in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2PBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2SAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2SAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2SAI in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2SAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2AUF() As String
            Get
                Return CType(Me(Me.tableOffeneAufpos.AP2AUFColumn),String)
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2AUFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2POS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2POSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2POS in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2POSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2KDWDATV() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2KDWDATVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2KDWDATV in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2KDWDATVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2KDWDATB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2KDWDATBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2KDWDATB in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2KDWDATBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MABEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.MABEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MABEZ in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.MABEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2PGR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2PGRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2PGR in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2PGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PGBEZ() As String
            Get
                If Me.IsPGBEZNull Then
                    Return " "
                Else
                    Return CType(Me(Me.tableOffeneAufpos.PGBEZColumn),String)
                End If
            End Get
            Set
                Me(Me.tableOffeneAufpos.PGBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2ART() As String
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2ARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2ART in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2ARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2FARBE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2FARBEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2FARBE in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2FARBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FBBEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.FBBEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FBBEZ in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.FBBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2GROESSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2GROESSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2GROESSE in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2GROESSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2CUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2CUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2CUP in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2CUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2AUFMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2AUFMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2AUFMNG in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2AUFMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2RCHMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2RCHMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2RCHMNG in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2RCHMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2OFFMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2OFFMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2OFFMNG in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2OFFMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2FAKTMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2FAKTMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2FAKTMNG in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2FAKTMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2LPREUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2LPREURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2LPREUR in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2LPREURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2EUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2EURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2EUR in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2EURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AP2WAE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AP2WAEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AP2WAE in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AP2WAEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKWAEKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableOffeneAufpos.AKWAEKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKWAEKZ in Tabelle OffeneAufpos ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOffeneAufpos.AKWAEKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAKBESTDATNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AKBESTDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAKBESTDATNull()
            Me(Me.tableOffeneAufpos.AKBESTDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAKFIRNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AKFIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAKFIRNull()
            Me(Me.tableOffeneAufpos.AKFIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAP2PBRNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AP2PBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAP2PBRNull()
            Me(Me.tableOffeneAufpos.AP2PBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAP2SAINull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AP2SAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAP2SAINull()
            Me(Me.tableOffeneAufpos.AP2SAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAP2POSNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AP2POSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAP2POSNull()
            Me(Me.tableOffeneAufpos.AP2POSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAP2KDWDATVNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AP2KDWDATVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAP2KDWDATVNull()
            Me(Me.tableOffeneAufpos.AP2KDWDATVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAP2KDWDATBNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AP2KDWDATBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAP2KDWDATBNull()
            Me(Me.tableOffeneAufpos.AP2KDWDATBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMABEZNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.MABEZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMABEZNull()
            Me(Me.tableOffeneAufpos.MABEZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAP2PGRNull() As Boolean
            Return Me.IsNull(Me.tableOffeneAufpos.AP2PGRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAP2PGRNull()
            Me(Me.tableOffeneAufpos.AP2PGRColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
