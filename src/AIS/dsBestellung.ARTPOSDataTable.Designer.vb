Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ARTPOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTPOSRow)
        
        Private columnfir As Global.System.Data.DataColumn
        
        Private columnsai As Global.System.Data.DataColumn
        
        Private columnkol As Global.System.Data.DataColumn
        
        Private columnpbr As Global.System.Data.DataColumn
        
        Private columnart As Global.System.Data.DataColumn
        
        Private columnvar As Global.System.Data.DataColumn
        
        Private columnfarbe As Global.System.Data.DataColumn
        
        Private columnfbbez As Global.System.Data.DataColumn
        
        Private columngrotab As Global.System.Data.DataColumn
        
        Private columncup As Global.System.Data.DataColumn
        
        Private columngroesse01 As Global.System.Data.DataColumn
        
        Private columngroesse02 As Global.System.Data.DataColumn
        
        Private columngroesse03 As Global.System.Data.DataColumn
        
        Private columngroesse04 As Global.System.Data.DataColumn
        
        Private columngroesse05 As Global.System.Data.DataColumn
        
        Private columngroesse06 As Global.System.Data.DataColumn
        
        Private columngroesse07 As Global.System.Data.DataColumn
        
        Private columngroesse08 As Global.System.Data.DataColumn
        
        Private columngroesse09 As Global.System.Data.DataColumn
        
        Private columngroesse10 As Global.System.Data.DataColumn
        
        Private columngroesse11 As Global.System.Data.DataColumn
        
        Private columngroesse12 As Global.System.Data.DataColumn
        
        Private columngroesse13 As Global.System.Data.DataColumn
        
        Private columngroesse14 As Global.System.Data.DataColumn
        
        Private columngroesse15 As Global.System.Data.DataColumn
        
        Private columnmenge01 As Global.System.Data.DataColumn
        
        Private columnmenge02 As Global.System.Data.DataColumn
        
        Private columnmenge03 As Global.System.Data.DataColumn
        
        Private columnmenge04 As Global.System.Data.DataColumn
        
        Private columnmenge05 As Global.System.Data.DataColumn
        
        Private columnmenge06 As Global.System.Data.DataColumn
        
        Private columnmenge07 As Global.System.Data.DataColumn
        
        Private columnmenge08 As Global.System.Data.DataColumn
        
        Private columnmenge09 As Global.System.Data.DataColumn
        
        Private columnmenge10 As Global.System.Data.DataColumn
        
        Private columnmenge11 As Global.System.Data.DataColumn
        
        Private columnmenge12 As Global.System.Data.DataColumn
        
        Private columnmenge13 As Global.System.Data.DataColumn
        
        Private columnmenge14 As Global.System.Data.DataColumn
        
        Private columnmenge15 As Global.System.Data.DataColumn
        
        Private columnlp01 As Global.System.Data.DataColumn
        
        Private columnlp02 As Global.System.Data.DataColumn
        
        Private columnlp03 As Global.System.Data.DataColumn
        
        Private columnlp04 As Global.System.Data.DataColumn
        
        Private columnlp05 As Global.System.Data.DataColumn
        
        Private columnlp06 As Global.System.Data.DataColumn
        
        Private columnlp07 As Global.System.Data.DataColumn
        
        Private columnlp08 As Global.System.Data.DataColumn
        
        Private columnlp09 As Global.System.Data.DataColumn
        
        Private columnlp10 As Global.System.Data.DataColumn
        
        Private columnlp11 As Global.System.Data.DataColumn
        
        Private columnlp12 As Global.System.Data.DataColumn
        
        Private columnlp13 As Global.System.Data.DataColumn
        
        Private columnlp14 As Global.System.Data.DataColumn
        
        Private columnlp15 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARTPOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property artColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property varColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property farbeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarbe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fbbezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfbbez
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property grotabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrotab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property groesse15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menge15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenge15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lp15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlp15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARTPOSRow
            Get
                Return CType(Me.Rows(index),ARTPOSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARTPOSRowChanging As ARTPOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARTPOSRowChanged As ARTPOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARTPOSRowDeleting As ARTPOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ARTPOSRowDeleted As ARTPOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddARTPOSRow(ByVal row As ARTPOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddARTPOSRow(ByVal fir As Short, ByVal sai As Short, ByVal kol As Short, ByVal pbr As Short, ByVal art As Integer, ByVal var As Short, ByVal farbe As Integer, ByVal fbbez As String, ByVal grotab As Long, ByVal cup As String, ByVal groesse01 As String, ByVal groesse02 As String, ByVal groesse03 As String, ByVal groesse04 As String, ByVal groesse05 As String, ByVal groesse06 As String, ByVal groesse07 As String, ByVal groesse08 As String, ByVal groesse09 As String, ByVal groesse10 As String, ByVal groesse11 As String, ByVal groesse12 As String, ByVal groesse13 As String, ByVal groesse14 As String, ByVal groesse15 As String, ByVal menge01 As Decimal, ByVal menge02 As Decimal, ByVal menge03 As Decimal, ByVal menge04 As Decimal, ByVal menge05 As Decimal, ByVal menge06 As Decimal, ByVal menge07 As Decimal, ByVal menge08 As Decimal, ByVal menge09 As Decimal, ByVal menge10 As Decimal, ByVal menge11 As Decimal, ByVal menge12 As Decimal, ByVal menge13 As Decimal, ByVal menge14 As Decimal, ByVal menge15 As Decimal, ByVal lp01 As Decimal, ByVal lp02 As Decimal, ByVal lp03 As Decimal, ByVal lp04 As Decimal, ByVal lp05 As Decimal, ByVal lp06 As Decimal, ByVal lp07 As Decimal, ByVal lp08 As Decimal, ByVal lp09 As Decimal, ByVal lp10 As Decimal, ByVal lp11 As Decimal, ByVal lp12 As Decimal, ByVal lp13 As Decimal, ByVal lp14 As Decimal, ByVal lp15 As Decimal) As ARTPOSRow
            Dim rowARTPOSRow As ARTPOSRow = CType(Me.NewRow,ARTPOSRow)
            Dim columnValuesArray() As Object = New Object() {fir, sai, kol, pbr, art, var, farbe, fbbez, grotab, cup, groesse01, groesse02, groesse03, groesse04, groesse05, groesse06, groesse07, groesse08, groesse09, groesse10, groesse11, groesse12, groesse13, groesse14, groesse15, menge01, menge02, menge03, menge04, menge05, menge06, menge07, menge08, menge09, menge10, menge11, menge12, menge13, menge14, menge15, lp01, lp02, lp03, lp04, lp05, lp06, lp07, lp08, lp09, lp10, lp11, lp12, lp13, lp14, lp15}
            rowARTPOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARTPOSRow)
            Return rowARTPOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARTPOSDataTable = CType(MyBase.Clone,ARTPOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARTPOSDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
