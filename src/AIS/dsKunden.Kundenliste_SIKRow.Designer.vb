Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KundenlisteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDAKTDATNull() As Boolean
            Return Me.IsNull(Me.tableKundenliste.KDAKTDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDAKTDATNull()
            Me(Me.tableKundenliste.KDAKTDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKFOFFENNull() As Boolean
            Return Me.IsNull(Me.tableKundenliste.KFOFFENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKFOFFENNull()
            Me(Me.tableKundenliste.KFOFFENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKFWAENull() As Boolean
            Return Me.IsNull(Me.tableKundenliste.KFWAEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKFWAENull()
            Me(Me.tableKundenliste.KFWAEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKFMAHNSTNull() As Boolean
            Return Me.IsNull(Me.tableKundenliste.KFMAHNSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKFMAHNSTNull()
            Me(Me.tableKundenliste.KFMAHNSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKFLMAHNDATNull() As Boolean
            Return Me.IsNull(Me.tableKundenliste.KFLMAHNDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKFLMAHNDATNull()
            Me(Me.tableKundenliste.KFLMAHNDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMARKERCOLORNull() As Boolean
            Return Me.IsNull(Me.tableKundenliste.MARKERCOLORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMARKERCOLORNull()
            Me(Me.tableKundenliste.MARKERCOLORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Kundenliste_SIKRow
        Inherits Global.System.Data.DataRow
        
        Private tableKundenliste_SIK As Kundenliste_SIKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKundenliste_SIK = CType(Me.Table,Kundenliste_SIKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDKDN() As Integer
            Get
                Return CType(Me(Me.tableKundenliste_SIK.KDKDNColumn),Integer)
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDKDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDNAM() As String
            Get
                Return CType(Me(Me.tableKundenliste_SIK.KDNAMColumn),String)
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDNAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDNAM2() As String
            Get
                Return CType(Me(Me.tableKundenliste_SIK.KDNAM2Column),String)
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDNAM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDNAM3() As String
            Get
                Return CType(Me(Me.tableKundenliste_SIK.KDNAM3Column),String)
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDNAM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDANSPR() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDANSPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDANSPR in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDANSPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDSTR() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDSTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDSTR in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDSTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDLND() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDLNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDLND in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDLNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDSTATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDSTATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDSTATE in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDSTATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDPLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDPLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDPLZ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDPLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDORT in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDPOSTFACH() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDPOSTFACHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDPOSTFACH in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDPOSTFACHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDGEOLAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDGEOLATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDGEOLAT in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDGEOLATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDGEOLNG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDGEOLNGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDGEOLNG in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDGEOLNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KCGEOLVL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KCGEOLVL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KCGEOLVL1 in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KCGEOLVL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBR_SM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.PBR_SMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PBR_SM in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.PBR_SMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBR_SF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.PBR_SFColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PBR_SF in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.PBR_SFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBR_OL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.PBR_OLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PBR_OL in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.PBR_OLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBR_OP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.PBR_OPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PBR_OP in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.PBR_OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBR_WB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.PBR_WBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PBR_WB in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.PBR_WBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KPTEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KPTELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KPTEL in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KPTELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KPPRIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KPPRIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KPPRIO in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KPPRIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KPWERBEKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KPWERBEKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KPWERBEKZ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KPWERBEKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AE_LJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.AE_LJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AE_LJ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.AE_LJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AE_VJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.AE_VJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AE_VJ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.AE_VJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AE_FS_LJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.AE_FS_LJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AE_FS_LJ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.AE_FS_LJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AE_FS_VJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.AE_FS_VJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AE_FS_VJ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.AE_FS_VJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AE_TR_LJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.AE_TR_LJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AE_TR_LJ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.AE_TR_LJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AE_TR_VJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.AE_TR_VJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AE_TR_VJ in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.AE_TR_VJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDUID in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDALLGINFO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDALLGINFOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDALLGINFO in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDALLGINFOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDFIBUINFO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDFIBUINFOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDFIBUINFO in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDFIBUINFOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDFIBUKENN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundenliste_SIK.KDFIBUKENNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDFIBUKENN in Tabelle Kundenliste_SIK ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundenliste_SIK.KDFIBUKENNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
