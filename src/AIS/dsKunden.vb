' Defines typed tables inside the dsKunden DataSet that give strongly typed access to columns and
' rows and re-raise the base row events as typed events. KundeKundeDataTable builds its seven
' columns in InitClass when constructed. InitVars points the cached column fields back at the
' Columns collection after cloning or deserialization. Each row-event override calls the base
' first and then raises its typed event only when a handler exists. GetTypedTableSchema describes
' a table to XML serialization and adds the DataSet's schema to the caller's schema set only when
' no byte-identical schema with that target namespace is already there.
Option Strict Off
Option Explicit On

Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KundentextDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundentextRow)
        
        ''' <summary>
        ''' Calls the base first, so handlers on the plain DataTable.RowChanging event run before
        ''' handlers of the typed KundentextRowChanging event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' KundentextRowChangingEvent is the hidden delegate field VB creates for the event;
            ' Nothing means no handler is attached, so no event argument object is allocated.
            If (Not (Me.KundentextRowChangingEvent) Is Nothing) Then
                ' The cast of e.Row works only while every row in this table is a KundentextRow; a
                ' row of any other type would raise InvalidCastException here.
                RaiseEvent KundentextRowChanging(Me, New KundentextRowChangeEvent(CType(e.Row,KundentextRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been deleted, once the base handlers have run; the typed event then
        ''' carries the same row and action as the base arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KundentextRowDeletedEvent) Is Nothing) Then
                RaiseEvent KundentextRowDeleted(Me, New KundentextRowChangeEvent(CType(e.Row,KundentextRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a deletion takes effect; an exception thrown by a handler of either event
        ''' propagates out of the Delete or Remove call that caused it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KundentextRowDeletingEvent) Is Nothing) Then
                RaiseEvent KundentextRowDeleting(Me, New KundentextRowChangeEvent(CType(e.Row,KundentextRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no pending deletion remains for a later save, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKundentextRow(ByVal row As KundentextRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: an open sequence of XSD elements followed by
        ''' one diffgram element, tagged with the DataSet namespace and the table type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsKunden = New dsKunden()
            ' Admits zero or more elements from the XSD namespace, checked laxly, so an inline
            ' schema may come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MaxOccurs is left at its default, so exactly one diffgram element must follow the
            ' schema part.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value makes these attributes constants that a reader can match against when
            ' it maps the XML back to this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KundentextDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Serializes the whole dsKunden schema, because tables of this DataSet share one
            ' target namespace and are described together.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this namespace, each is compared with the
            ' DataSet's own schema to avoid adding a duplicate that would clash when the set is
            ' compiled.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1; each candidate from the set is
                    ' then written to s2 and compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a longer earlier
                        ' candidate from remaining in the buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter; candidates of another length are
                        ' skipped without reading a byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty; all work is in the condition, which reads
                            ' one byte from each stream and stops at the end of s1 or right after
                            ' a pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the type is returned
                            ' without touching the schema set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched; a schema with the same
            ' namespace but different bytes is added alongside the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KundeKundeDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundeKundeRow)
        
        ''' <summary>
        ''' Cached column references so the typed accessors need no lookup by name; they stay
        ''' Nothing until InitClass or InitVars has run.
        ''' </summary>
        Private columnVTR As Global.System.Data.DataColumn
        
        Private columnPBBEZ As Global.System.Data.DataColumn
        
        Private columnAUFEURLJ As Global.System.Data.DataColumn
        
        Private columnAUFEURVJVOR As Global.System.Data.DataColumn
        
        Private columnDIFFEUR As Global.System.Data.DataColumn
        
        Private columnDIFFPRZ As Global.System.Data.DataColumn
        
        Private columnANZAHL As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table with its full column set; BeginInit and EndInit bracket InitClass
        ''' so the columns are added as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KundeKunde"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but adds no columns and does not call
        ''' InitVars; the source table must belong to a DataSet, since its DataSet properties are
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the DataSet's own value, so
            ' unchanged settings keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, so two CultureInfo objects with the
            ' same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is rebuilt: the base restores the columns from the stream,
        ''' and InitVars then binds the cached fields to them, without which the column properties
        ''' would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PBBEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBBEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUFEURLJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUFEURLJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUFEURVJVORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUFEURVJVOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFPRZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFPRZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ANZAHLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANZAHL
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers' property grids by Browsable(false); the value is the number of
        ''' rows in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based index into Rows; an index outside 0 to Count-1 makes the collection throw,
        ''' and the cast relies on NewRowFromBuilder making every row a KundeKundeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KundeKundeRow
            Get
                Return CType(Me.Rows(index),KundeKundeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the matching On… overrides below, after the
        ''' base event has fired.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeKundeRowChanging As KundeKundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeKundeRowChanged As KundeKundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeKundeRowDeleting As KundeKundeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KundeKundeRowDeleted As KundeKundeRowChangeEventHandler
        
        ''' <summary>
        ''' Expects a row made by NewKundeKundeRow on this table; a row that already belongs to a
        ''' table is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKundeKundeRow(ByVal row As KundeKundeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so the argument order must match the column order set in
        ''' InitClass; changing either without the other silently puts values in the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKundeKundeRow(ByVal VTR As Decimal, ByVal PBBEZ As String, ByVal AUFEURLJ As Decimal, ByVal AUFEURVJVOR As Decimal, ByVal DIFFEUR As Decimal, ByVal DIFFPRZ As Decimal, ByVal ANZAHL As Integer) As KundeKundeRow
            Dim rowKundeKundeRow As KundeKundeRow = CType(Me.NewRow,KundeKundeRow)
            ' DIFFEUR and DIFFPRZ are not derived here: no column has an expression, so for
            ' AUFEURLJ 100 and AUFEURVJVOR 80 a caller passing DIFFEUR 5 gets 5 stored.
            Dim columnValuesArray() As Object = New Object() {VTR, PBBEZ, AUFEURLJ, AUFEURVJVOR, DIFFEUR, DIFFPRZ, ANZAHL}
            ' A Nothing PBBEZ becomes a null value in the column, and because PBBEZ disallows
            ' nulls, the Rows.Add call that follows rejects the row.
            rowKundeKundeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKundeKundeRow)
            Return rowKundeKundeRow
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the schema; InitVars
        ''' then points the copy's cached fields at its own columns rather than this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KundeKundeDataTable = CType(MyBase.Clone,KundeKundeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it must create a table of the same type, so clones and
        ''' copies stay KundeKundeDataTable instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KundeKundeDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name; a column missing from Columns leaves its field Nothing
        ''' instead of raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVTR = MyBase.Columns("VTR")
            Me.columnPBBEZ = MyBase.Columns("PBBEZ")
            Me.columnAUFEURLJ = MyBase.Columns("AUFEURLJ")
            Me.columnAUFEURVJVOR = MyBase.Columns("AUFEURVJVOR")
            Me.columnDIFFEUR = MyBase.Columns("DIFFEUR")
            Me.columnDIFFPRZ = MyBase.Columns("DIFFPRZ")
            Me.columnANZAHL = MyBase.Columns("ANZAHL")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes each column's ordinal, which the positional
        ''' value array in AddKundeKundeRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row
            ' element in XML.
            Me.columnVTR = New Global.System.Data.DataColumn("VTR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTR)
            Me.columnPBBEZ = New Global.System.Data.DataColumn("PBBEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBBEZ)
            Me.columnAUFEURLJ = New Global.System.Data.DataColumn("AUFEURLJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUFEURLJ)
            Me.columnAUFEURVJVOR = New Global.System.Data.DataColumn("AUFEURVJVOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUFEURVJVOR)
            Me.columnDIFFEUR = New Global.System.Data.DataColumn("DIFFEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFEUR)
            Me.columnDIFFPRZ = New Global.System.Data.DataColumn("DIFFPRZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFPRZ)
            Me.columnANZAHL = New Global.System.Data.DataColumn("ANZAHL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANZAHL)
            Me.columnVTR.Caption = "vtr"
            ' Only PBBEZ and AUFEURLJ disallow nulls; a row lacking either is rejected when it is
            ' added, while the other five columns may stay empty.
            Me.columnPBBEZ.AllowDBNull = false
            Me.columnPBBEZ.Caption = "pbbez"
            Me.columnAUFEURLJ.AllowDBNull = false
            Me.columnAUFEURLJ.Caption = "aufeurlj"
            Me.columnAUFEURVJVOR.Caption = "aufeurvjvor"
            Me.columnDIFFEUR.Caption = "diffeur"
            ' ANZAHL gets no caption, so its caption is its column name.
            Me.columnDIFFPRZ.Caption = "diffprz"
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns; it is not part of Rows until passed to
        ''' AddKundeKundeRow, and PBBEZ and AUFEURLJ must be set first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKundeKundeRow() As KundeKundeRow
            Return CType(Me.NewRow,KundeKundeRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow; returning KundeKundeRow here is what makes the casts in Item, the
        ''' row-adding methods and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KundeKundeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, so the typed collection it exposes
        ''' hands out KundeKundeRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KundeKundeRow)
        End Function
        
        ''' <summary>
        ''' Runs after a change to a row is committed; e.Action tells the handler whether the row
        ''' was added, changed, committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KundeKundeRowChangedEvent) Is Nothing) Then
                RaiseEvent KundeKundeRowChanged(Me, New KundeKundeRowChangeEvent(CType(e.Row,KundeKundeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed; an exception thrown by a handler propagates out of
        ''' the call that started the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KundeKundeRowChangingEvent) Is Nothing) Then
                RaiseEvent KundeKundeRowChanging(Me, New KundeKundeRowChangeEvent(CType(e.Row,KundeKundeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row's state is Deleted or the row has been detached, so
        ''' current values may no longer be readable from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KundeKundeRowDeletedEvent) Is Nothing) Then
                RaiseEvent KundeKundeRowDeleted(Me, New KundeKundeRowChangeEvent(CType(e.Row,KundeKundeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still intact here, so handlers of the typed deleting event can read its
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KundeKundeRowDeletingEvent) Is Nothing) Then
                RaiseEvent KundeKundeRowDeleting(Me, New KundeKundeRowChangeEvent(CType(e.Row,KundeKundeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row instead of marking it Deleted, so the removal is not kept as a pending
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKundeKundeRow(ByVal row As KundeKundeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSerializer finds this method through the XmlSchemaProviderAttribute on the class; it
        ''' works like the Kundentext version but fixes tableTypeName to KundeKundeDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dsKunden is made only to read its namespace and schema; it holds no rows.
            Dim ds As dsKunden = New dsKunden()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KundeKundeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set has no schema for this namespace, the comparison is skipped and the
            ' DataSet schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Enumerates only the schemas registered under the DataSet's target namespace,
                    ' not the whole set.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates whose written form has the same byte count as s1 are
                        ' compared further.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams were rewound to 0 above, so the pairwise reads start at
                            ' the first byte of each stream.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A match means an equal schema is already registered, so adding it
                            ' again is skipped.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adding mutates the caller's schema set; the returned type is the same whether or not
            ' the schema was added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NeukundenDataTable
        Inherits Global.System.Data.TypedTableBase(Of NeukundenRow)
        
    End Class
    
End Class
End Namespace
