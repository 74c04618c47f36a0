Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsAIS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProvDruckenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVPPRVWHRBZNull()
            Me(Me.tableProvDrucken.VPPRVWHRBZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKPAISUSR1Null() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KPAISUSR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKPAISUSR1Null()
            Me(Me.tableProvDrucken.KPAISUSR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSANREDENull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.USANREDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSANREDENull()
            Me(Me.tableProvDrucken.USANREDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKPAISUSRPRZNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KPAISUSRPRZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKPAISUSRPRZNull()
            Me(Me.tableProvDrucken.KPAISUSRPRZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKPAISUSRPRVEURNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KPAISUSRPRVEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKPAISUSRPRVEURNull()
            Me(Me.tableProvDrucken.KPAISUSRPRVEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKPAISUSRPRVWHRNull() As Boolean
            Return Me.IsNull(Me.tableProvDrucken.KPAISUSRPRVWHRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKPAISUSRPRVWHRNull()
            Me(Me.tableProvDrucken.KPAISUSRPRVWHRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SerieRow
        Inherits Global.System.Data.DataRow
        
        Private tableSerie As SerieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSerie = CType(Me.Table,SerieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARSAI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSerie.ARSAIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARSAI in Tabelle Serie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSerie.ARSAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARPBR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSerie.ARPBRColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARPBR in Tabelle Serie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSerie.ARPBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARPGR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSerie.ARPGRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARPGR in Tabelle Serie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSerie.ARPGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARART() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSerie.ARARTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARART in Tabelle Serie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSerie.ARARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSerie.ARURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARURL in Tabelle Serie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSerie.ARURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARSAINull() As Boolean
            Return Me.IsNull(Me.tableSerie.ARSAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARSAINull()
            Me(Me.tableSerie.ARSAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARPBRNull() As Boolean
            Return Me.IsNull(Me.tableSerie.ARPBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARPBRNull()
            Me(Me.tableSerie.ARPBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARPGRNull() As Boolean
            Return Me.IsNull(Me.tableSerie.ARPGRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARPGRNull()
            Me(Me.tableSerie.ARPGRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARARTNull() As Boolean
            Return Me.IsNull(Me.tableSerie.ARARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARARTNull()
            Me(Me.tableSerie.ARARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARURLNull() As Boolean
            Return Me.IsNull(Me.tableSerie.ARURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARURLNull()
            Me(Me.tableSerie.ARURLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AuftragskontrolleRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuftragskontrolle As AuftragskontrolleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuftragskontrolle = CType(Me.Table,AuftragskontrolleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APKDWDATB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APKDWDATBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APKDWDATB in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APKDWDATBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKBESTDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.AKBESTDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKBESTDAT in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.AKBESTDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDLND() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.KDLNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDLND in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.KDLNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKKDN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.AKKDNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKKDN in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.AKKDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDNAM() As String
            Get
                Return CType(Me(Me.tableAuftragskontrolle.KDNAMColumn),String)
            End Get
            Set
                Me(Me.tableAuftragskontrolle.KDNAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDTEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.KDTELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDTEL in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.KDTELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDKP1EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.KDKP1EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDKP1EMAIL in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.KDKP1EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APSAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APSAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSAI in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APSAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APAUF() As String
            Get
                Return CType(Me(Me.tableAuftragskontrolle.APAUFColumn),String)
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APAUFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWBEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.AWBEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AWBEZ in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.AWBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APGESCHLKZ() As Char
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APGESCHLKZColumn),Char)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APGESCHLKZ in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APGESCHLKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKKDAUFNR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.AKKDAUFNRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKKDAUFNR in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.AKKDAUFNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APAUFMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APAUFMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APAUFMNG in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APAUFMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APRCHMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APRCHMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APRCHMNG in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APRCHMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APOFFMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APOFFMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APOFFMNG in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APOFFMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APEUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APEURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APEUR in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APWAE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.APWAEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APWAE in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.APWAEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIFOK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.LIFOKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LIFOK in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.LIFOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIFAB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.LIFABColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LIFAB in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.LIFABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIFDEL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAuftragskontrolle.LIFDELColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LIFDEL in Tabelle Auftragskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragskontrolle.LIFDELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPKDWDATBNull() As Boolean
            Return Me.IsNull(Me.tableAuftragskontrolle.APKDWDATBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPKDWDATBNull()
            Me(Me.tableAuftragskontrolle.APKDWDATBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAKBESTDATNull() As Boolean
            Return Me.IsNull(Me.tableAuftragskontrolle.AKBESTDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAKBESTDATNull()
            Me(Me.tableAuftragskontrolle.AKBESTDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDLNDNull() As Boolean
            Return Me.IsNull(Me.tableAuftragskontrolle.KDLNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDLNDNull()
            Me(Me.tableAuftragskontrolle.KDLNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAKKDNNull() As Boolean
            Return Me.IsNull(Me.tableAuftragskontrolle.AKKDNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAKKDNNull()
            Me(Me.tableAuftragskontrolle.AKKDNColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
