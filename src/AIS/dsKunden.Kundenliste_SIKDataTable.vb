' Defines two typed customer-list tables nested in the dsKunden DataSet. KundenlisteDataTable
' builds its column schema, creates KundenlisteRow objects, re-raises the base DataTable row
' events as typed events and supplies an XML schema type for serialization.
' Kundenliste_SIKDataTable keeps its columns in private fields, hands them out through read-only
' ...Column properties and offers constructors for a fresh table, a table shaped from an existing
' one and a deserialized table. Rows come from NewRow, which the base table routes through
' NewRowFromBuilder, so every row this table creates is a KundenlisteRow. GetTypedTableSchema
' writes into an XmlSchemaSet owned by its caller and adds the dsKunden schema to it unless a
' schema already registered under the same target namespace passes a byte comparison with it.
Namespace AIS
Partial Public Class dsKunden
    Inherits Global.System.Data.DataSet

    Partial Public Class KundenlisteDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundenlisteRow)

        ''' <summary>
        ''' Builds the table's schema by creating each DataColumn and adding it to the base Columns
        ''' collection, then sets the null rule and the captions. The Add order fixes each column's
        ''' ordinal: KDKDN is 0, KDNAM 1, KDSTR 2, AKWAEKZ 7 and SAI_1 8. Moving a line shifts every
        ''' later ordinal and breaks any code that reads rows by index. Each column is created with
        ''' Nothing as its expression, so values are stored rather than computed, and with
        ''' MappingType.Element, so each value is written to XML as a child element of the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' KDKDN is typed Integer. Its null rule is set further down, after all columns have
            ' been added.
            Me.columnKDKDN = New Global.System.Data.DataColumn("KDKDN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDKDN)
            ' Text columns such as KDNAM get no MaxLength here, so string length is not limited at
            ' the table level.
            Me.columnKDNAM = New Global.System.Data.DataColumn("KDNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDNAM)
            Me.columnKDSTR = New Global.System.Data.DataColumn("KDSTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDSTR)
            Me.columnKDLND = New Global.System.Data.DataColumn("KDLND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDLND)
            Me.columnKDSTATE = New Global.System.Data.DataColumn("KDSTATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDSTATE)
            Me.columnKDPLZ = New Global.System.Data.DataColumn("KDPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPLZ)
            Me.columnKDORT = New Global.System.Data.DataColumn("KDORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDORT)
            ' AKWAEKZ is stored as text like the address columns above it. Only the column type
            ' constrains its values.
            Me.columnAKWAEKZ = New Global.System.Data.DataColumn("AKWAEKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKWAEKZ)
            ' SAI_1 through SAI_5 are Decimal. A value that cannot be converted to Decimal raises
            ' an ArgumentException when it is assigned to a row field.
            Me.columnSAI_1 = New Global.System.Data.DataColumn("SAI_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAI_1)
            Me.columnSAI_2 = New Global.System.Data.DataColumn("SAI_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAI_2)
            Me.columnSAI_3 = New Global.System.Data.DataColumn("SAI_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAI_3)
            Me.columnSAI_4 = New Global.System.Data.DataColumn("SAI_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAI_4)
            Me.columnSAI_5 = New Global.System.Data.DataColumn("SAI_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAI_5)
            ' PBR_1 through PBR_5 hold Boolean values. With no DefaultValue set, a new row starts
            ' with DBNull in them, not False.
            Me.columnPBR_1 = New Global.System.Data.DataColumn("PBR_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_1)
            Me.columnPBR_2 = New Global.System.Data.DataColumn("PBR_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_2)
            Me.columnPBR_3 = New Global.System.Data.DataColumn("PBR_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_3)
            Me.columnPBR_4 = New Global.System.Data.DataColumn("PBR_4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_4)
            Me.columnPBR_5 = New Global.System.Data.DataColumn("PBR_5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBR_5)
            Me.columnNOS_ANT = New Global.System.Data.DataColumn("NOS_ANT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOS_ANT)
            Me.columnCUL_ANT = New Global.System.Data.DataColumn("CUL_ANT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUL_ANT)
            ' The ...MNG columns are Integer while the matching ...EUR columns are Decimal, so
            ' typed reads of a pair return different .NET types and mixing them in arithmetic
            ' needs a conversion.
            Me.columnLJOFFENMNG = New Global.System.Data.DataColumn("LJOFFENMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLJOFFENMNG)
            Me.columnLJOFFENEUR = New Global.System.Data.DataColumn("LJOFFENEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLJOFFENEUR)
            Me.columnVJOFFENMNG = New Global.System.Data.DataColumn("VJOFFENMNG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVJOFFENMNG)
            Me.columnVJOFFENEUR = New Global.System.Data.DataColumn("VJOFFENEUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVJOFFENEUR)
            Me.columnKBANZ = New Global.System.Data.DataColumn("KBANZ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKBANZ)
            ' KBLASTDAT, KDAKTDAT and KFLMAHNDAT are the Date columns. They accept DateTime values
            ' or DBNull.
            Me.columnKBLASTDAT = New Global.System.Data.DataColumn("KBLASTDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKBLASTDAT)
            Me.columnKDFIBUINFO = New Global.System.Data.DataColumn("KDFIBUINFO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDFIBUINFO)
            Me.columnKDFIBUKENN = New Global.System.Data.DataColumn("KDFIBUKENN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDFIBUKENN)
            Me.columnKPANSPR = New Global.System.Data.DataColumn("KPANSPR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPANSPR)
            Me.columnKPTEL = New Global.System.Data.DataColumn("KPTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKPTEL)
            Me.columnKDWWW = New Global.System.Data.DataColumn("KDWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDWWW)
            Me.columnKDEMAIL = New Global.System.Data.DataColumn("KDEMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDEMAIL)
            Me.columnKDRCHEMAIL = New Global.System.Data.DataColumn("KDRCHEMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDRCHEMAIL)
            Me.columnKDAKTDAT = New Global.System.Data.DataColumn("KDAKTDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDAKTDAT)
            Me.columnKFOFFEN = New Global.System.Data.DataColumn("KFOFFEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFOFFEN)
            Me.columnKFWAE = New Global.System.Data.DataColumn("KFWAE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFWAE)
            Me.columnKFMAHNST = New Global.System.Data.DataColumn("KFMAHNST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFMAHNST)
            Me.columnKFLMAHNDAT = New Global.System.Data.DataColumn("KFLMAHNDAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKFLMAHNDAT)
            ' MARKERCOLOR is added last and so takes the highest ordinal. It is typed String, so a
            ' colour value is kept as text and is not validated here.
            Me.columnMARKERCOLOR = New Global.System.Data.DataColumn("MARKERCOLOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARKERCOLOR)
            ' Only KDKDN is made non-nullable. Every other column keeps AllowDBNull = True. A row
            ' without KDKDN is rejected with NoNullAllowedException when it is added or its edit
            ' ends, while the other columns may stay DBNull.
            Me.columnKDKDN.AllowDBNull = False
            ' The captions rename PBR_1 to PBR_5 for display only. ColumnName stays PBR_1 and so
            ' on, so lookups by name and XML element names use the numbered names. Bound controls
            ' that show captions show PBR_SM, PBR_SF, PBR_OL, PBR_OP and PBR_WB instead, which are
            ' the column names Kundenliste_SIKDataTable uses.
            Me.columnPBR_1.Caption = "PBR_SM"
            Me.columnPBR_2.Caption = "PBR_SF"
            Me.columnPBR_3.Caption = "PBR_OL"
            Me.columnPBR_4.Caption = "PBR_OP"
            Me.columnPBR_5.Caption = "PBR_WB"
        End Sub

        ''' <summary>
        ''' Returns a new, detached row with this table's columns and default values. It is not in
        ''' Rows until it is added. The cast cannot fail because the base NewRow builds rows through
        ''' NewRowFromBuilder below, which returns a KundenlisteRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewKundenlisteRow() As KundenlisteRow
            Return CType(Me.NewRow, KundenlisteRow)
        End Function

        ''' <summary>
        ''' Factory the base DataTable calls whenever it needs a row object, including from NewRow
        ''' and while loading data. Returning KundenlisteRow here is what makes the typed casts
        ''' elsewhere in this class valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KundenlisteRow(builder)
        End Function

        ''' <summary>
        ''' Reports KundenlisteRow as the row class, which the base table uses when it creates row
        ''' arrays. It must stay consistent with NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KundenlisteRow)
        End Function

        ''' <summary>
        ''' Lets the base DataTable raise its own RowChanged event first, then forwards the same row
        ''' and DataRowAction to typed subscribers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event field is Nothing while no handler is attached, so this check skips
            ' building a KundenlisteRowChangeEvent nobody would receive. The cast of e.Row holds
            ' because this table only builds KundenlisteRow objects.
            If (Not (Me.KundenlisteRowChangedEvent) Is Nothing) Then
                RaiseEvent KundenlisteRowChanged(Me, New KundenlisteRowChangeEvent(CType(e.Row, KundenlisteRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for the before-change notification: base handlers run first, then
        ''' KundenlisteRowChanging. An exception thrown by a handler propagates to the code that
        ''' made the edit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KundenlisteRowChangingEvent) Is Nothing) Then
                RaiseEvent KundenlisteRowChanging(Me, New KundenlisteRowChangeEvent(CType(e.Row, KundenlisteRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires after a delete. For a row that had been loaded, its state is Deleted by now, so
        ''' its current values can no longer be read and handlers must ask for
        ''' DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KundenlisteRowDeletedEvent) Is Nothing) Then
                RaiseEvent KundenlisteRowDeleted(Me, New KundenlisteRowChangeEvent(CType(e.Row, KundenlisteRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before a delete, while the row's current values are still readable. Base handlers
        ''' run first, then KundenlisteRowDeleting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KundenlisteRowDeletingEvent) Is Nothing) Then
                RaiseEvent KundenlisteRowDeleting(Me, New KundenlisteRowChangeEvent(CType(e.Row, KundenlisteRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Takes the row out of the Rows collection instead of marking it Deleted. A later adapter
        ''' update therefore sees no deletion for it. To have the deletion written back, use
        ''' row.Delete instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveKundenlisteRow(ByVal row As KundenlisteRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type for this table and makes sure the dsKunden schema is present
        ''' in the caller's set xs. The returned complex type does not list columns itself: it
        ''' accepts any XML Schema content plus a diffgram element and pins the dataset namespace
        ''' and the table type name as fixed attributes. The column detail lives in the dsKunden
        ''' schema that is added to xs. Repeated calls with the same set skip the add when the byte
        ''' comparison below finds a match.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type and its sequence are built fresh on each call, so each caller gets
            ' its own object.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dsKunden instance supplies the dataset namespace and its serializable
            ' schema.
            Dim ds As dsKunden = New dsKunden
            ' First particle: any element from the XML Schema namespace, validated laxly.
            ' MinOccurs 0 lets an inline schema accompany the data or be left out.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second particle: the diffgram element, required with MinOccurs 1 and MaxOccurs left
            ' at its default of 1. Lax processing validates it only where a schema for it is
            ' known.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record which namespace and which table class this type
            ' belongs to. tableTypeName carries the nested class name KundenlisteDataTable.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KundenlisteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This dataset schema describes the columns. It goes into xs unless the comparison
            ' below finds it already registered.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only a set that already knows the target namespace needs the comparison. Otherwise
            ' control falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two in-memory streams hold serialized forms: s1 the new schema and s2 each
                ' candidate already in xs. The Finally block closes both, including when the loop
                ' returns early.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Walks every schema registered under the same target namespace, since a set
                    ' can hold several for one namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes of an earlier candidate out
                        ' of the current one. Without it, the length test would compare against
                        ' bytes accumulated from all candidates so far.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter. Only equal-length
                        ' serializations are then read byte by byte from position 0 of both
                        ' streams.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first unequal pair. The loop body is empty because ReadByte in the
                            ' condition advances both streams.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken as a match: the schema counts as
                            ' already registered, and the type is returned without adding it
                            ' again. For example, two 1,200-byte serializations that agree on
                            ' every byte leave s1.Position at 1,200, equal to s1.Length.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Both streams are created before the Try, so both exist whenever this cleanup
                    ' runs, on the early Return and on normal exit alike.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no candidate matched. The dataset
            ' schema is added, and the same type object is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Kundenliste_SIKDataTable
        Inherits Global.System.Data.TypedTableBase(Of Kundenliste_SIKRow)

        ''' <summary>
        ''' Each private field holds one DataColumn of Kundenliste_SIKDataTable, and the read-only
        ''' ...Column property with the same stem returns it. A field stays Nothing until the
        ''' table's initialization assigns it.
        ''' </summary>
        Private columnKDKDN As Global.System.Data.DataColumn

        Private columnKDNAM As Global.System.Data.DataColumn

        Private columnKDNAM2 As Global.System.Data.DataColumn

        Private columnKDNAM3 As Global.System.Data.DataColumn

        Private columnKDANSPR As Global.System.Data.DataColumn

        Private columnKDSTR As Global.System.Data.DataColumn

        Private columnKDLND As Global.System.Data.DataColumn

        Private columnKDSTATE As Global.System.Data.DataColumn

        Private columnKDPLZ As Global.System.Data.DataColumn

        Private columnKDORT As Global.System.Data.DataColumn

        Private columnKDPOSTFACH As Global.System.Data.DataColumn

        Private columnKDGEOLAT As Global.System.Data.DataColumn

        Private columnKDGEOLNG As Global.System.Data.DataColumn

        Private columnKCGEOLVL1 As Global.System.Data.DataColumn

        Private columnPBR_SM As Global.System.Data.DataColumn

        Private columnPBR_SF As Global.System.Data.DataColumn

        Private columnPBR_OL As Global.System.Data.DataColumn

        Private columnPBR_OP As Global.System.Data.DataColumn

        Private columnPBR_WB As Global.System.Data.DataColumn

        Private columnKPTEL As Global.System.Data.DataColumn

        Private columnKPPRIO As Global.System.Data.DataColumn

        Private columnKPWERBEKZ As Global.System.Data.DataColumn

        Private columnAE_LJ As Global.System.Data.DataColumn

        Private columnAE_VJ As Global.System.Data.DataColumn

        Private columnAE_FS_LJ As Global.System.Data.DataColumn

        Private columnAE_FS_VJ As Global.System.Data.DataColumn

        Private columnAE_TR_LJ As Global.System.Data.DataColumn

        Private columnAE_TR_VJ As Global.System.Data.DataColumn

        Private columnKDUID As Global.System.Data.DataColumn

        Private columnKDALLGINFO As Global.System.Data.DataColumn

        Private columnKDFIBUINFO As Global.System.Data.DataColumn

        Private columnKDFIBUKENN As Global.System.Data.DataColumn

        Private columnKDWWW As Global.System.Data.DataColumn

        Private columnKDEMAIL As Global.System.Data.DataColumn

        Private columnKDAKTDAT As Global.System.Data.DataColumn

        Private columnKFOFFEN As Global.System.Data.DataColumn

        Private columnKFWAE As Global.System.Data.DataColumn

        Private columnKFMAHNST As Global.System.Data.DataColumn

        Private columnKFLMAHNDAT As Global.System.Data.DataColumn

        Private columnMARKERCOLOR As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty, standalone table named Kundenliste_SIK. InitClass runs between
        ''' BeginInit and EndInit, so the DataTable defers work such as constraint and expression
        ''' setup until EndInit, after all of InitClass has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Kundenliste_SIK"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Used to shape a new table from an existing one. It takes over the source's name, prefix
        ''' and minimum capacity. CaseSensitive, Locale and Namespace are copied only where the
        ''' source differs from its DataSet, so otherwise the new table keeps inheriting them from
        ''' whatever DataSet it joins. The source must belong to a DataSet: table.DataSet is
        ''' dereferenced, so a standalone table raises NullReferenceException. Columns and rows are
        ''' not copied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string. For example, en-US against en-US
            ' copies nothing, while en-US against de-DE copies the table's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without being compared against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Deserialization constructor. The base constructor restores the table from info, and
        ''' InitVars then runs on that restored table, rather than the InitClass call the
        ''' parameterless constructor makes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the column object itself, not a copy. Callers can pass it to a row's indexer to
        ''' read or write KDKDN without a lookup by name, and changes made to its properties affect
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDKDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDKDN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDNAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDNAM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDNAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDNAM2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDNAM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDNAM3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDANSPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDANSPR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDSTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDSTR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDLNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDLND
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDSTATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDSTATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPLZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDORT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDPOSTFACHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPOSTFACH
            End Get
        End Property

        ''' <summary>
        ''' Like every accessor here, it only returns the field, so reading it before the field has
        ''' been assigned yields Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDGEOLATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDGEOLAT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDGEOLNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDGEOLNG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KCGEOLVL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKCGEOLVL1
            End Get
        End Property

        ''' <summary>
        ''' PBR_SM through PBR_WB are column names in this table but only captions in
        ''' KundenlisteDataTable, whose column names are PBR_1 to PBR_5. Code that copies values
        ''' between the two tables by column name must translate PBR_1 to PBR_SM, PBR_2 to PBR_SF
        ''' and so on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PBR_SMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_SM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PBR_SFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_SF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PBR_OLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_OL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PBR_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_OP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PBR_WBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBR_WB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KPTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPTEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KPPRIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPPRIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KPWERBEKZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPWERBEKZ
            End Get
        End Property

        ''' <summary>
        ''' AE_LJ, AE_VJ and the AE_FS_ and AE_TR_ pairs follow one naming pattern. Each accessor
        ''' returns only its own field, so a new column of this kind needs a field and an accessor
        ''' like these.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AE_LJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAE_LJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AE_VJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAE_VJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AE_FS_LJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAE_FS_LJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AE_FS_VJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAE_FS_VJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AE_TR_LJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAE_TR_LJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AE_TR_VJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAE_TR_VJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDUID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDALLGINFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDALLGINFO
            End Get
        End Property
        ''' <summary>
        ''' KDFIBUINFO and KDFIBUKENN are also String columns in KundenlisteDataTable. Each table
        ''' owns its own DataColumn objects, so a column from one cannot index a row of the other;
        ''' the DataRow indexer rejects it with an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDFIBUINFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDFIBUINFO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDFIBUKENNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDFIBUKENN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDWWW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDEMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDEMAIL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KDAKTDATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDAKTDAT
            End Get
        End Property

        ''' <summary>
        ''' In KundenlisteDataTable, KFOFFEN is Decimal and KFWAE is String. The DataType of the
        ''' column returned here tells callers which type this table uses before they read values
        ''' from its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KFOFFENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFOFFEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
                        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KFWAEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKFWAE
            End Get
        End Property

    End Class



End Class

End Namespace
