Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KundeKundeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUFEURLJ() As Decimal
            Get
                Return CType(Me(Me.tableKundeKunde.AUFEURLJColumn),Decimal)
            End Get
            Set
                Me(Me.tableKundeKunde.AUFEURLJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUFEURVJVOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundeKunde.AUFEURVJVORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AUFEURVJVOR in Tabelle KundeKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeKunde.AUFEURVJVORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFEUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundeKunde.DIFFEURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DIFFEUR in Tabelle KundeKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeKunde.DIFFEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFPRZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundeKunde.DIFFPRZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DIFFPRZ in Tabelle KundeKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeKunde.DIFFPRZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANZAHL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKundeKunde.ANZAHLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ANZAHL in Tabelle KundeKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeKunde.ANZAHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVTRNull() As Boolean
            Return Me.IsNull(Me.tableKundeKunde.VTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVTRNull()
            Me(Me.tableKundeKunde.VTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUFEURVJVORNull() As Boolean
            Return Me.IsNull(Me.tableKundeKunde.AUFEURVJVORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUFEURVJVORNull()
            Me(Me.tableKundeKunde.AUFEURVJVORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDIFFEURNull() As Boolean
            Return Me.IsNull(Me.tableKundeKunde.DIFFEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDIFFEURNull()
            Me(Me.tableKundeKunde.DIFFEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDIFFPRZNull() As Boolean
            Return Me.IsNull(Me.tableKundeKunde.DIFFPRZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDIFFPRZNull()
            Me(Me.tableKundeKunde.DIFFPRZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANZAHLNull() As Boolean
            Return Me.IsNull(Me.tableKundeKunde.ANZAHLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANZAHLNull()
            Me(Me.tableKundeKunde.ANZAHLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NeukundenRow
        Inherits Global.System.Data.DataRow
        
        Private tableNeukunden As NeukundenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNeukunden = CType(Me.Table,NeukundenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VTR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNeukunden.VTRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VTR in Tabelle Neukunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNeukunden.VTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBBEZ() As String
            Get
                Return CType(Me(Me.tableNeukunden.PBBEZColumn),String)
            End Get
            Set
                Me(Me.tableNeukunden.PBBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUFEURLJ() As Decimal
            Get
                Return CType(Me(Me.tableNeukunden.AUFEURLJColumn),Decimal)
            End Get
            Set
                Me(Me.tableNeukunden.AUFEURLJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUFEURVJVOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNeukunden.AUFEURVJVORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AUFEURVJVOR in Tabelle Neukunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNeukunden.AUFEURVJVORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANZAHL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNeukunden.ANZAHLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ANZAHL in Tabelle Neukunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNeukunden.ANZAHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVTRNull() As Boolean
            Return Me.IsNull(Me.tableNeukunden.VTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVTRNull()
            Me(Me.tableNeukunden.VTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUFEURVJVORNull() As Boolean
            Return Me.IsNull(Me.tableNeukunden.AUFEURVJVORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUFEURVJVORNull()
            Me(Me.tableNeukunden.AUFEURVJVORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANZAHLNull() As Boolean
            Return Me.IsNull(Me.tableNeukunden.ANZAHLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANZAHLNull()
            Me(Me.tableNeukunden.ANZAHLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AuftragsstatistikRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuftragsstatistik As AuftragsstatistikDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuftragsstatistik = CType(Me.Table,AuftragsstatistikDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VTR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuftragsstatistik.VTRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VTR in Tabelle Auftragsstatistik ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragsstatistik.VTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBBEZ() As String
            Get
                Return CType(Me(Me.tableAuftragsstatistik.PBBEZColumn),String)
            End Get
            Set
                Me(Me.tableAuftragsstatistik.PBBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUFEURLJ() As Decimal
            Get
                Return CType(Me(Me.tableAuftragsstatistik.AUFEURLJColumn),Decimal)
            End Get
            Set
                Me(Me.tableAuftragsstatistik.AUFEURLJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUFEURVJYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuftragsstatistik.AUFEURVJYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AUFEURVJYTD in Tabelle Auftragsstatistik ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragsstatistik.AUFEURVJYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUFEURVJ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAuftragsstatistik.AUFEURVJColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AUFEURVJ in Tabelle Auftragsstatistik ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuftragsstatistik.AUFEURVJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVTRNull() As Boolean
            Return Me.IsNull(Me.tableAuftragsstatistik.VTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVTRNull()
            Me(Me.tableAuftragsstatistik.VTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUFEURVJYTDNull() As Boolean
            Return Me.IsNull(Me.tableAuftragsstatistik.AUFEURVJYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUFEURVJYTDNull()
            Me(Me.tableAuftragsstatistik.AUFEURVJYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUFEURVJNull() As Boolean
            Return Me.IsNull(Me.tableAuftragsstatistik.AUFEURVJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUFEURVJNull()
            Me(Me.tableAuftragsstatistik.AUFEURVJColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UeberhangRow
        Inherits Global.System.Data.DataRow
        
        Private tableUeberhang As UeberhangDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUeberhang = CType(Me.Table,UeberhangDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.FIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FIR in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.FIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.SAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SAI in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.SAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.PBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PBR in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.PBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ART() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.ARTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ART in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.ARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARTBEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.ARTBEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARTBEZ in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.ARTBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PGR() As String
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.PGRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PGR in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.PGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FARBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.FARBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FARBE in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.FARBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KATSEITE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.KATSEITEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KATSEITE in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.KATSEITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KATLINK() As String
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.KATLINKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KATLINK in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.KATLINKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GROESSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.GROESSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GROESSE in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.GROESSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property A_Sofort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.A_SofortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte A_Sofort in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.A_SofortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property A_Termin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.A_TerminColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte A_Termin in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.A_TerminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property B_Sofort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.B_SofortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte B_Sofort in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.B_SofortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property B_Termin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUeberhang.B_TerminColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte B_Termin in Tabelle Ueberhang ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUeberhang.B_TerminColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
