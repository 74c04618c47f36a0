Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BSTVWRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBKTFRDATNull()
            Me(Me.tableBSTVW.BKTFRDATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBKKZTFRNull() As Boolean
            Return Me.IsNull(Me.tableBSTVW.BKKZTFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBKKZTFRNull()
            Me(Me.tableBSTVW.BKKZTFRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNEUNAMNull() As Boolean
            Return Me.IsNull(Me.tableBSTVW.NEUNAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNEUNAMNull()
            Me(Me.tableBSTVW.NEUNAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNEUORTNull() As Boolean
            Return Me.IsNull(Me.tableBSTVW.NEUORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNEUORTNull()
            Me(Me.tableBSTVW.NEUORTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KDNInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableKDNInfo As KDNInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKDNInfo = CType(Me.Table,KDNInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property akfir() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.akfirColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKFIR in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.akfirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property apsai() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.apsaiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSAI in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.apsaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARMAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.ARMARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ARMAR in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.ARMARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MABEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.MABEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MABEZ in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.MABEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Main_Start() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.Main_StartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MAIN_START in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.Main_StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AKWAEKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.AKWAEKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKWAEKZ in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.AKWAEKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRV_VO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.PRV_VOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PRV_VO in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.PRV_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APSUM_PRV_VO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.APSUM_PRV_VOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSUM_PRV_VO in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.APSUM_PRV_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APSUM_PRV_NO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.APSUM_PRV_NOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSUM_PRV_NO in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.APSUM_PRV_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAIN_VO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.MAIN_VOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MAIN_VO in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.MAIN_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APSUM_MAIN_VO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.APSUM_MAIN_VOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSUM_MAIN_VO in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.APSUM_MAIN_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APSUM_MAIN_NO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.APSUM_MAIN_NOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSUM_MAIN_NO in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.APSUM_MAIN_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APSUM_SOPO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.APSUM_SOPOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSUM_SOPO in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.APSUM_SOPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APSUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKDNInfo.APSUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte APSUM in Tabelle KDNInfo ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKDNInfo.APSUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsakfirNull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.akfirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetakfirNull()
            Me(Me.tableKDNInfo.akfirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsapsaiNull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.apsaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetapsaiNull()
            Me(Me.tableKDNInfo.apsaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARMARNull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.ARMARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARMARNull()
            Me(Me.tableKDNInfo.ARMARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMABEZNull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.MABEZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMABEZNull()
            Me(Me.tableKDNInfo.MABEZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMain_StartNull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.Main_StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMain_StartNull()
            Me(Me.tableKDNInfo.Main_StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAKWAEKZNull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.AKWAEKZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAKWAEKZNull()
            Me(Me.tableKDNInfo.AKWAEKZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRV_VONull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.PRV_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRV_VONull()
            Me(Me.tableKDNInfo.PRV_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPSUM_PRV_VONull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.APSUM_PRV_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPSUM_PRV_VONull()
            Me(Me.tableKDNInfo.APSUM_PRV_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPSUM_PRV_NONull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.APSUM_PRV_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPSUM_PRV_NONull()
            Me(Me.tableKDNInfo.APSUM_PRV_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMAIN_VONull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.MAIN_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMAIN_VONull()
            Me(Me.tableKDNInfo.MAIN_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPSUM_MAIN_VONull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.APSUM_MAIN_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPSUM_MAIN_VONull()
            Me(Me.tableKDNInfo.APSUM_MAIN_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPSUM_MAIN_NONull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.APSUM_MAIN_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPSUM_MAIN_NONull()
            Me(Me.tableKDNInfo.APSUM_MAIN_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPSUM_SOPONull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.APSUM_SOPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPSUM_SOPONull()
            Me(Me.tableKDNInfo.APSUM_SOPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPSUMNull() As Boolean
            Return Me.IsNull(Me.tableKDNInfo.APSUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPSUMNull()
            Me(Me.tableKDNInfo.APSUMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BSTDruckRow
        Inherits Global.System.Data.DataRow
        
        Private tableBSTDruck As BSTDruckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBSTDruck = CType(Me.Table,BSTDruckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKUSR() As Integer
            Get
                If Me.IsBKUSRNull() Then
                    Return 0
                Else
                    Return CType(Me(Me.tableBSTDruck.BKUSRColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.BKUSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKFIR() As Integer
            Get
                If Me.IsBKFIRNull() Then
                    Return 0
                Else
                    Return CType(Me(Me.tableBSTDruck.BKFIRColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.BKFIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PBBEZ() As String
            Get
                If Me.IsPBBEZNull() Then
                    Return " "
                Else
                    Return CType(Me(Me.tableBSTDruck.PBBEZColumn),String)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.PBBEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKBST() As Integer
            Get
                If Me.IsBKBSTNull() Then
                    Return 0
                Else
                    Return CType(Me(Me.tableBSTDruck.BKBSTColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.BKBSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKERFDAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBSTDruck.BKERFDATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKERFDAT in Tabelle BSTDruck ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTDruck.BKERFDATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKAEW() As Integer
            Get
                If Me.IsBKAEWNull() Then
                    Return 0
                Else
                    Return CType(Me(Me.tableBSTDruck.BKAEWColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.BKAEWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKDN() As String
            Get
                If Me.IsBKKDNNull() Then
                    Return "0"
                Else
                    Return CType(Me(Me.tableBSTDruck.BKKDNColumn),String)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.BKKDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDNAM() As String
            Get
                If Me.IsKDNAMNull() Then
                    Return " "
                Else
                    Return CType(Me(Me.tableBSTDruck.KDNAMColumn),String)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.KDNAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KDORT() As String
            Get
                If Me.IsKDORTNull() Then
                    Return " "
                Else
                    Return CType(Me(Me.tableBSTDruck.KDORTColumn),String)
                End If
            End Get
            Set
                Me(Me.tableBSTDruck.KDORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BKKDWDATV() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBSTDruck.BKKDWDATVColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BKKDWDATV in Tabelle BSTDruck ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBSTDruck.BKKDWDATVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
