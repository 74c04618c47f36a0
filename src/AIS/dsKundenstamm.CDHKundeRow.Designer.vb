Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RechposRow
        Inherits Global.System.Data.DataRow
        
        Private tableRechpos As RechposDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRPAUFNull() As Boolean
            Return Me.IsNull(Me.tableRechpos.RPAUFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRPAUFNull()
            Me(Me.tableRechpos.RPAUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAKKDAUFNRNull() As Boolean
            Return Me.IsNull(Me.tableRechpos.AKKDAUFNRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAKKDAUFNRNull()
            Me(Me.tableRechpos.AKKDAUFNRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRPAUFPOSNull() As Boolean
            Return Me.IsNull(Me.tableRechpos.RPAUFPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRPAUFPOSNull()
            Me(Me.tableRechpos.RPAUFPOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRP2GROESSENull() As Boolean
            Return Me.IsNull(Me.tableRechpos.RP2GROESSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRP2GROESSENull()
            Me(Me.tableRechpos.RP2GROESSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRP2CUPNull() As Boolean
            Return Me.IsNull(Me.tableRechpos.RP2CUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRP2CUPNull()
            Me(Me.tableRechpos.RP2CUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRPMNGNull() As Boolean
            Return Me.IsNull(Me.tableRechpos.RPMNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRPMNGNull()
            Me(Me.tableRechpos.RPMNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRPEURNull() As Boolean
            Return Me.IsNull(Me.tableRechpos.RPEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRPEURNull()
            Me(Me.tableRechpos.RPEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRPWAENull() As Boolean
            Return Me.IsNull(Me.tableRechpos.RPWAEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRPWAENull()
            Me(Me.tableRechpos.RPWAEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CDHKundeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCDHKunde As CDHKundeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCDHKunde = CType(Me.Table,CDHKundeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kn() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.knColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kn in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.knColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property km() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte km in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kn1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kn1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kn1 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kn2 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kn3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kn3 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kst() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kst in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kpf() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kpf in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kplp() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kplpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kplp in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kplpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kpl() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kpl in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kip in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kor() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.korColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kor in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.korColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kco() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kcoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kco in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ktf() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.ktfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ktf in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.ktfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ktf2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.ktf2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ktf2 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.ktf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.ktaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kta in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.ktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ktk() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.ktkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ktk in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.ktkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kmt in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbx() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbx in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ktx() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.ktxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ktx in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.ktxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ktt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kttColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ktt in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kag() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kag in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kmk() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kmkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kmk in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kmkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kmk2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kmk2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kmk2 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kmk2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kv1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kv1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kv1 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kv1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kv2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kv2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kv2 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kv2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kv3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kv3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kv3 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kv3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kb1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kb1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kb1 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kb1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kb2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kb2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kb2 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kb2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kld() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kldColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kld in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kin() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kin in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ked() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ked in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kad in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kadColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
