Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RetourenkundenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTANZPBR1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetourenkunden.RTANZPBR1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTANZPBR1 in Tabelle Retourenkunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetourenkunden.RTANZPBR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTANZPBR2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetourenkunden.RTANZPBR2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTANZPBR2 in Tabelle Retourenkunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetourenkunden.RTANZPBR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTANZPBR3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRetourenkunden.RTANZPBR3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTANZPBR3 in Tabelle Retourenkunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetourenkunden.RTANZPBR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTANZPBR4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetourenkunden.RTANZPBR4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTANZPBR4 in Tabelle Retourenkunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetourenkunden.RTANZPBR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTANZPBR5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetourenkunden.RTANZPBR5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTANZPBR5 in Tabelle Retourenkunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetourenkunden.RTANZPBR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTANZTOT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRetourenkunden.RTANZTOTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTANZTOT in Tabelle Retourenkunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetourenkunden.RTANZTOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTLRETDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRetourenkunden.RTLRETDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RTLRETDAT in Tabelle Retourenkunden ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRetourenkunden.RTLRETDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDLNDNull() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.KDLNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDLNDNull()
            Me(Me.tableRetourenkunden.KDLNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDPLZNull() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.KDPLZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDPLZNull()
            Me(Me.tableRetourenkunden.KDPLZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKDORTNull() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.KDORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKDORTNull()
            Me(Me.tableRetourenkunden.KDORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTANZPBR1Null() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.RTANZPBR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTANZPBR1Null()
            Me(Me.tableRetourenkunden.RTANZPBR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTANZPBR2Null() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.RTANZPBR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTANZPBR2Null()
            Me(Me.tableRetourenkunden.RTANZPBR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTANZPBR3Null() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.RTANZPBR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTANZPBR3Null()
            Me(Me.tableRetourenkunden.RTANZPBR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTANZPBR4Null() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.RTANZPBR4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTANZPBR4Null()
            Me(Me.tableRetourenkunden.RTANZPBR4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTANZPBR5Null() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.RTANZPBR5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTANZPBR5Null()
            Me(Me.tableRetourenkunden.RTANZPBR5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTANZTOTNull() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.RTANZTOTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTANZTOTNull()
            Me(Me.tableRetourenkunden.RTANZTOTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTLRETDATNull() As Boolean
            Return Me.IsNull(Me.tableRetourenkunden.RTLRETDATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTLRETDATNull()
            Me(Me.tableRetourenkunden.RTLRETDATColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DirektaufträgeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDirektaufträge = CType(Me.Table,DirektaufträgeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKBESTDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKBESTDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKBESTDAT in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKBESTDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKBESTDATC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKBESTDATCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKBESTDATC in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKBESTDATCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKPBR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKPBRColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKPBR in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKPBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBBEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.PBBEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PBBEZ in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.PBBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKKDN() As Integer
            Get
                Return CType(Me(Me.tableDirektaufträge.AKKDNColumn),Integer)
            End Get
            Set
                Me(Me.tableDirektaufträge.AKKDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDNAM() As String
            Get
                Return CType(Me(Me.tableDirektaufträge.KDNAMColumn),String)
            End Get
            Set
                Me(Me.tableDirektaufträge.KDNAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDLND() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.KDLNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDLND in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.KDLNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDPLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.KDPLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDPLZ in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.KDPLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.KDORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KDORT in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.KDORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKFIR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKFIRColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKFIR in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKFIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKSAI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKSAIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKSAI in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKSAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKAUF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKAUFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKAUF in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKAUFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKAEW() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKAEWColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKAEW in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKAEWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWBEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AWBEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AWBEZ in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AWBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKAISUSR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKAISUSRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKAISUSR in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKAISUSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKAISBST() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKAISBSTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKAISBST in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKAISBSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKKDAUFNR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKKDAUFNRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKKDAUFNR in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKKDAUFNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKERFDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKERFDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKERFDAT in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKERFDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKKDWDATV() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKKDWDATVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKKDWDATV in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKKDWDATVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKMNG in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKFAKTMNG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKFAKTMNGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKFAKTMNG in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKFAKTMNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKEUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDirektaufträge.AKEURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKEUR in Tabelle Direktaufträge ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDirektaufträge.AKEURColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
