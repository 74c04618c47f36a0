Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CDHKundeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CDHKundeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kcoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnktf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kmkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkmk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kmk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkmk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kv1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkv1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkv2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kv3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkv3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kb1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkb1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kb2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkb2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkud
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkkd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnknd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kgmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkgm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkkg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kwnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkwn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property klaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property klnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kpgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkpg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kzkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkzk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kvpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkvp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kvkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkvk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kklColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkkl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kzmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkzm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kbuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkbu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property km1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property km2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkm2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property km3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkm3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kdnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kfsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkfs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property klzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property klzdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnklzd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkkrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkkr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ksaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kwaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkwa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property krkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkrk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkuktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkkukt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kkukzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkkukz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ktextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kporColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkpor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CDHKundeRow
            Get
                Return CType(Me.Rows(index),CDHKundeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CDHKundeRowChanging As CDHKundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CDHKundeRowChanged As CDHKundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CDHKundeRowDeleting As CDHKundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CDHKundeRowDeleted As CDHKundeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCDHKundeRow(ByVal row As CDHKundeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCDHKundeRow( _
                    ByVal kn As String,  _
                    ByVal km As String,  _
                    ByVal kn1 As String,  _
                    ByVal kn2 As String,  _
                    ByVal kn3 As String,  _
                    ByVal kst As String,  _
                    ByVal kpf As String,  _
                    ByVal kplp As String,  _
                    ByVal kpl As String,  _
                    ByVal kip As String,  _
                    ByVal kor As String,  _
                    ByVal kco As String,  _
                    ByVal ktf As String,  _
                    ByVal ktf2 As String,  _
                    ByVal kta As String,  _
                    ByVal ktk As String,  _
                    ByVal kmt As String,  _
                    ByVal kbx As String,  _
                    ByVal ktx As String,  _
                    ByVal ktt As String,  _
                    ByVal kag As String,  _
                    ByVal kmk As String,  _
                    ByVal kmk2 As String,  _
                    ByVal kv1 As String,  _
                    ByVal kv2 As String,  _
                    ByVal kv3 As String,  _
                    ByVal kb1 As String,  _
                    ByVal kb2 As String,  _
                    ByVal kld As Date,  _
                    ByVal kin As String,  _
                    ByVal ked As Date,  _
                    ByVal kad As Date,  _
                    ByVal kud As Date,  _
                    ByVal kkd As Date,  _
                    ByVal ktd As Date,  _
                    ByVal kbd As Date,  _
                    ByVal knd As Date,  _
                    ByVal kbt As Decimal,  _
                    ByVal kbi As Decimal,  _
                    ByVal kbs As Decimal,  _
                    ByVal kto As String,  _
                    ByVal kgm As String,  _
                    ByVal kka As String,  _
                    ByVal kss As String,  _
                    ByVal kkg As String,  _
                    ByVal kko As String,  _
                    ByVal kbr As String,  _
                    ByVal kge As String,  _
                    ByVal ksk As Decimal,  _
                    ByVal kwn As String,  _
                    ByVal kla As String,  _
                    ByVal kln As String,  _
                    ByVal kpg As Decimal,  _
                    ByVal kra As Decimal,  _
                    ByVal kra2 As Decimal,  _
                    ByVal kzk As Decimal,  _
                    ByVal kvp As String,  _
                    ByVal kvk As String,  _
                    ByVal kva As String,  _
                    ByVal kus As String,  _
                    ByVal kkl As Decimal,  _
                    ByVal kzm As String,  _
                    ByVal kbp As Decimal,  _
                    ByVal kbu As Decimal,  _
                    ByVal km1 As String,  _
                    ByVal km2 As String,  _
                    ByVal km3 As String,  _
                    ByVal kdn As String,  _
                    ByVal kfs As Decimal,  _
                    ByVal klz As Decimal,  _
                    ByVal klzd As Date,  _
                    ByVal kms As String,  _
                    ByVal kui As String,  _
                    ByVal kkrd As Date,  _
                    ByVal kkr As String,  _
                    ByVal ksa As String,  _
                    ByVal kwa As String,  _
                    ByVal krk As Decimal,  _
                    ByVal kkukt As Decimal,  _
                    ByVal kkukz As String,  _
                    ByVal ktext As String,  _
                    ByVal kpor As String) As CDHKundeRow
            Dim rowCDHKundeRow As CDHKundeRow = CType(Me.NewRow,CDHKundeRow)
            Dim columnValuesArray() As Object = New Object() {kn, km, kn1, kn2, kn3, kst, kpf, kplp, kpl, kip, kor, kco, ktf, ktf2, kta, ktk, kmt, kbx, ktx, ktt, kag, kmk, kmk2, kv1, kv2, kv3, kb1, kb2, kld, kin, ked, kad, kud, kkd, ktd, kbd, knd, kbt, kbi, kbs, kto, kgm, kka, kss, kkg, kko, kbr, kge, ksk, kwn, kla, kln, kpg, kra, kra2, kzk, kvp, kvk, kva, kus, kkl, kzm, kbp, kbu, km1, km2, km3, kdn, kfs, klz, klzd, kms, kui, kkrd, kkr, ksa, kwa, krk, kkukt, kkukz, ktext, kpor}
            rowCDHKundeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCDHKundeRow)
            Return rowCDHKundeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CDHKundeDataTable = CType(MyBase.Clone,CDHKundeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CDHKundeDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
