Namespace AIS
Partial Public Class dsAIS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProvDruckenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VTUID() As String
            Get
                Return CType(Me(Me.tableProvDrucken.VTUIDColumn),String)
            End Get
            Set
                Me(Me.tableProvDrucken.VTUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPKDN() As Long
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPKDNColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPKDN in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPKDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDNAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KDNAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDNAM in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KDNAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDLND() As String
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KDLNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDLND in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KDLNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDSTAAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KDSTAATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDSTAAT in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KDSTAATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDPLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KDPLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDPLZ in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KDPLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KDORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDORT in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KDORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPBELDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPBELDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPBELDAT in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPBELDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPBELNR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPBELNRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPBELNR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPBELNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPBELEUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPBELEURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPBELEUR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPBELEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPBELPRVPR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPBELPRVPRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPBELPRVPR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPBELPRVPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPPRVEUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPPRVEURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPPRVEUR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPPRVEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPPRVEURUST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPPRVEURUSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPPRVEURUST in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPPRVEURUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPPRVEURBRUTTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPPRVEURBRUTTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPPRVEURBRUTTO in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPPRVEURBRUTTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPBELWHR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPBELWHRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPBELWHR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPBELWHRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPPRVWHR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPPRVWHRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPPRVWHR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPPRVWHRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VPPRVWHRBZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.VPPRVWHRBZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VPPRVWHRBZ in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.VPPRVWHRBZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KPAISUSR1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KPAISUSR1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KPAISUSR1 in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KPAISUSR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USANREDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.USANREDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte USANREDE in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.USANREDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KPAISUSRPRZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KPAISUSRPRZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KPAISUSRPRZ in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KPAISUSRPRZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KPAISUSRPRVEUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KPAISUSRPRVEURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KPAISUSRPRVEUR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KPAISUSRPRVEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KPAISUSRPRVWHR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProvDrucken.KPAISUSRPRVWHRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KPAISUSRPRVWHR in Tabelle ProvDrucken ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProvDrucken.KPAISUSRPRVWHRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPABRDATNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPABRDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPABRDATNull()
            Me(Me.tableProvDrucken.VPABRDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPAKTDATNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPAKTDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPAKTDATNull()
            Me(Me.tableProvDrucken.VPAKTDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVTUSTPRZNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VTUSTPRZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVTUSTPRZNull()
            Me(Me.tableProvDrucken.VTUSTPRZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPKDNNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPKDNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPKDNNull()
            Me(Me.tableProvDrucken.VPKDNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDNAMNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KDNAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDNAMNull()
            Me(Me.tableProvDrucken.KDNAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDLNDNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KDLNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDLNDNull()
            Me(Me.tableProvDrucken.KDLNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDSTAATNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KDSTAATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDSTAATNull()
            Me(Me.tableProvDrucken.KDSTAATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDPLZNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KDPLZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDPLZNull()
            Me(Me.tableProvDrucken.KDPLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDORTNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KDORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDORTNull()
            Me(Me.tableProvDrucken.KDORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPBELDATNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPBELDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPBELDATNull()
            Me(Me.tableProvDrucken.VPBELDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPBELNRNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPBELNRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPBELNRNull()
            Me(Me.tableProvDrucken.VPBELNRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPBELEURNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPBELEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPBELEURNull()
            Me(Me.tableProvDrucken.VPBELEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPBELPRVPRNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPBELPRVPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPBELPRVPRNull()
            Me(Me.tableProvDrucken.VPBELPRVPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPPRVEURNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPPRVEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPPRVEURNull()
            Me(Me.tableProvDrucken.VPPRVEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPPRVEURUSTNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPPRVEURUSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPPRVEURUSTNull()
            Me(Me.tableProvDrucken.VPPRVEURUSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPPRVEURBRUTTONull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPPRVEURBRUTTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPPRVEURBRUTTONull()
            Me(Me.tableProvDrucken.VPPRVEURBRUTTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPBELWHRNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPBELWHRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPBELWHRNull()
            Me(Me.tableProvDrucken.VPBELWHRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPPRVWHRNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPPRVWHRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPPRVWHRNull()
            Me(Me.tableProvDrucken.VPPRVWHRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVPPRVWHRBZNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.VPPRVWHRBZColumn)
        End Function
        
    End Class
    
End Class
End Namespace
