Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.Common
Imports System.Windows

Namespace AIS

''' <summary>
''' Filters a bound DataTable through its DefaultView.RowFilter, using ribbon check and edit items
''' whose Tag holds filter expressions or column names, and shows match counts in the check item
''' captions. CollectFilterControls must run first to gather the tagged items; SetFilterHandler then
''' wires their change events to SetFilter. SetFilter rebuilds the row filter, refreshes captions
''' via ShowAnzahl and raises FilterChanged. Conditions from consecutive items of one ribbon group
''' are joined with Or, and the groups are joined with And. Check tags of the form
''' "&lt;PrimaryKey&gt; in (select ...)" are resolved by running the query through sqlcmd into a
''' literal key list.
''' </summary>
Public Class clsDXGridFilter

    Property BoundDataTable As DataTable
    Property PrimaryKey As String
    ''' <summary>
    ''' Filled only by CollectFilterControls, in page, group and link order; SetFilter relies on
    ''' that order to find where one ribbon group ends.
    ''' </summary>
    Dim FilterControls As New List(Of BarItem)
    Public Event FilterChanged As EventHandler

    Sub New(boundDatatable As DataTable, primaryKey As String)
        Me.BoundDataTable = boundDatatable
        Me.PrimaryKey = primaryKey
    End Sub

    ''' <summary>
    ''' Only BarCheckItem and BarEditItem entries are wired; other item types in the list are passed
    ''' over.
    ''' </summary>
    Public Sub SetFilterHandler(Optional add As Boolean = True)
        For Each i As BarItem In FilterControls
            If TypeOf i Is DevExpress.XtraBars.BarCheckItem Then
                Dim barItem = DirectCast(i, DevExpress.XtraBars.BarCheckItem)
                If add Then
                    AddHandler barItem.CheckedChanged, AddressOf SetFilter
                Else
                    RemoveHandler barItem.CheckedChanged, AddressOf SetFilter
                End If
            End If
            If TypeOf i Is DevExpress.XtraBars.BarEditItem Then
                Dim barItem = DirectCast(i, DevExpress.XtraBars.BarEditItem)
                If add Then
                    AddHandler barItem.EditValueChanged, AddressOf SetFilter
                Else
                    RemoveHandler barItem.EditValueChanged, AddressOf SetFilter
                End If
            End If
        Next
    End Sub

    Public Sub CollectFilterControls(ribbon As RibbonControl)
        For Each ribbonPage As RibbonPage In ribbon.Pages
            For Each group As RibbonPageGroup In ribbonPage.Groups
                For Each gruppen_item As BarItemLink In group.ItemLinks
                    ' Items without a Tag carry no filter; calling this again appends the same
                    ' items a second time.
                    If String.IsNullOrEmpty(gruppen_item.Item.Tag) Then Continue For
                    FilterControls.Add(gruppen_item.Item)

                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Uses the item's first link, so the item must be placed in a ribbon group at least once.
    ''' </summary>
    Public Function GetGroup(item As BarItem) As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim links As DevExpress.XtraBars.Ribbon.RibbonPageGroupItemLinkCollection = item.Links(0).Links
        Return links.PageGroup
    End Function
    ''' <summary>
    ''' Example: checked items tagged "Aktiv=true" and "Typ=1" in group A and an edit item tagged
    ''' "Name" with value "Mei" in group B give "(Aktiv=true Or Typ=1) and (Name like '*Mei*')".
    ''' </summary>
    Public Sub SetFilter(sender As Object, e As EventArgs)
        Dim lstFilter As New List(Of String)
        Dim lstGroupFilter As New List(Of String)
        Dim LastFilterGroup As RibbonPageGroup = Nothing

        For Each link As BarItem In Me.FilterControls
            If String.IsNullOrEmpty(link.Tag) Then Continue For

            Dim currentFilterGroup = GetGroup(link)
            ' On a group change the pending conditions are flushed as one parenthesised Or clause;
            ' a group with no active item adds nothing.
            If Not IsNothing(LastFilterGroup) AndAlso Not currentFilterGroup.Equals(LastFilterGroup) Then
                If lstGroupFilter.Count > 0 Then
                    lstFilter.Add("(" & String.Join(" Or ", lstGroupFilter.ToArray()) & ")")
                    lstGroupFilter.Clear()
                End If
            End If

            ' A Tag may hold several parts separated by ";"; each part is added to the same group
            ' list, so they end up Or'ed.
            Dim column = CStr(link.Tag).Split(";")
            For col = 0 To column.Length - 1
                Dim Value As String = column(col)

                If TypeOf link Is DevExpress.XtraBars.BarCheckItem Then
                    Dim cbox = DirectCast(link, DevExpress.XtraBars.BarCheckItem)
                    If cbox.Checked Then
                        ' Subquery tags are replaced by a literal key list before use.
                        If Value.StartsWith(PrimaryKey & " in (select") Then
                            Value = GetSubqueryFilter(Value, link)
                        End If
                        ' GetSubqueryFilter returns Nothing when there is nothing to match, and
                        ' the checked item then adds no condition.
                        If Not String.IsNullOrEmpty(Value) Then
                            lstGroupFilter.Add(Value)
                        End If
                    End If
                End If

                If TypeOf link Is DevExpress.XtraBars.BarEditItem Then
                    Dim BarEditField = DirectCast(link, DevExpress.XtraBars.BarEditItem)
                    ' For edit items each tag part must name a column of BoundDataTable, whose
                    ' type picks the comparison.
                    If Not String.IsNullOrEmpty(BarEditField.EditValue) Then
                        ' Numeric columns get an exact "=" comparison with the value inserted
                        ' unquoted.
                        If (Me.BoundDataTable.Columns(Value).DataType.Equals(GetType(Decimal))) OrElse
                        (Me.BoundDataTable.Columns(Value).DataType.Equals(GetType(Integer))) Then
                            lstGroupFilter.Add(Value + " = " + BarEditField.EditValue)
                        Else
                            ' One inner star, e.g. "ab*cd", becomes "Col Like 'ab*' and Col like
                            ' '*cd*'"; the split uses the first star.
                            If BarEditField.EditValue.Contains("*") And Not (BarEditField.EditValue.StartsWith("*") Or BarEditField.EditValue.EndsWith("*")) Then
                                Dim pos As Integer = BarEditField.EditValue.IndexOf("*")
                                lstGroupFilter.Add(Value + " Like '" + CStr(BarEditField.EditValue).Substring(0, pos).Replace("'", "''") + "*'" + " and " + Value + " like '*" + CStr(BarEditField.EditValue).Substring(pos + 1).Replace("'", "''") + "*'")
                            ElseIf BarEditField.EditValue.Contains("*") Then
                                ' A leading or trailing star is passed through, e.g. "ab*" gives
                                ' "Col like 'ab*'", with single quotes doubled.
                                lstGroupFilter.Add(Value + " like '" + CStr(BarEditField.EditValue).Replace("'", "''") + "'")
                            Else
                                ' Without a star the value matches anywhere: "ab" gives "Col like
                                ' '*ab*'".
                                lstGroupFilter.Add(Value + " like '*" + CStr(BarEditField.EditValue).Replace("'", "''") + "*'")
                            End If
                        End If
                    End If
                End If
            Next
            LastFilterGroup = currentFilterGroup
        Next
        ' The last group has no following group to trigger its flush, so it is added here.
        If lstGroupFilter.Count > 0 Then
            lstFilter.Add("(" & String.Join(" or ", lstGroupFilter.ToArray()) & ")")
        End If
        Dim strand As String = " and "
        ' With no active condition the joined string is empty, which removes the row filter.
        Me.BoundDataTable.DefaultView.RowFilter = String.Join(strand, lstFilter.ToArray())
        ' Counts are taken after the new filter is applied because GetAnzahl reads DefaultView.
        ShowAnzahl()
        RaiseEvent FilterChanged(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' String keys are quoted with embedded quotes doubled, so the list can go into an In clause.
    ''' </summary>
    Private Function GetPrimaryKeyValue(row As DataRow) As String
        If Me.BoundDataTable.Columns(PrimaryKey).DataType Is GetType(String) Then
            Return "'" & CStr(row(PrimaryKey)).Replace("'", "''") & "'"
        Else
            Return row(PrimaryKey)
        End If
    End Function
    Private Function GetSubqueryFilter(strSelect As String, ctlFilter As BarCheckItem) As String
        'Ermittle Statement zwischen 'in (' und dem Ende des Strings
        Dim startPos As Integer = strSelect.IndexOf("in (") + 4
        ' Takes the text after "in (" and drops the last character, the closing parenthesis: "ID
        ' in (select x from t)" gives "select x from t".
        Dim strQuery As String = strSelect.Substring(startPos, strSelect.Length - startPos - 1)

        'Ziehe alle Rows aus dem DataTable und erzeuge Liste mit Primärschlüssel-Werten
        Dim listFilter As List(Of String) = Me.BoundDataTable.Rows.OfType(Of DataRow).Select(Function(x) GetPrimaryKeyValue(x)).ToList()

        'Konnten keine Werte mehr aus dem DataTable gezogen werden ist kein weitere Abfrage nötig
        If listFilter.Count = 0 Then
            Return Nothing
        End If
        Dim primaryKeyValues As String = String.Join(",", listFilter)

        'Parameter aus Textfeldern auslesen
        Dim barEditItems As Object = GetGroup(ctlFilter).ItemLinks.OfType(Of BarItemLink).Select(Function(x) x.Item).OfType(Of BarEditItem).FirstOrDefault()

        'Schlüssel durch primaryKeyValues ersetzen
        strQuery = strQuery.Replace("@" & PrimaryKey, primaryKeyValues)

        'Falls Textfeld verfügbar, Parameter durch Wert ersetzen
        If Not IsNothing(barEditItems) Then
            Dim barEditValue As String = barEditItems.Text
            ' An empty search box gives no condition rather than a query with an empty search
            ' term.
            If String.IsNullOrEmpty(barEditValue) Then
                Return Nothing
            End If
            strQuery = strQuery.Replace("@Search", barEditValue.Replace("'", "''"))
        End If

        ' Query ausführen
        listFilter.Clear()
        ' Each value returned in the first column is trimmed and quoted as one key of the result
        ' list.
        sqlcmd.CommandText = strQuery
        reader = sqlcmd.ExecuteReader
        Try
            While reader.Read
                listFilter.Add("'" & Trim(reader.GetValue(0)) & "'")
            End While
        Finally
            reader.Close()
        End Try

        If listFilter.Count = 0 Then
            ' An empty result still yields a non-empty In list, so the row filter stays valid.
            Return Me.PrimaryKey & " In (-1)"
        Else
            Return Me.PrimaryKey & " In (" & String.Join(",", listFilter) & ")"
        End If

    End Function
    ''' <summary>
    ''' Any earlier " (n)" suffix is cut off before the new count is appended, so repeated calls
    ''' don't stack counts.
    ''' </summary>
    Public Sub ShowAnzahl()
        For Each k As KeyValuePair(Of BarItem, Integer) In GetAnzahl()
            If TypeOf k.Key Is DevExpress.XtraBars.BarCheckItem Then
                Dim item = DirectCast(k.Key, DevExpress.XtraBars.BarCheckItem)
                If item.Caption.Contains(" (") Then item.Caption = item.Caption.Substring(0, item.Caption.IndexOf(" ("))
                item.Caption &= " (" & k.Value.ToString & ")"
            End If
        Next
    End Sub
    ''' <summary>
    ''' Zählt alle Records des Grids (ggf. gefiltert) für jede Checkbox durch
    ''' </summary>
    Public Function GetAnzahl() As Dictionary(Of BarItem, Integer)
        ' Counts run over a copy of the currently filtered view; items in groups tagged "NOCOUNT"
        ' are never counted.
        Dim dicAnzahl As New Dictionary(Of BarItem, Integer)
        Dim dtAnzahl As DataTable = Me.BoundDataTable.DefaultView.ToTable()
        Dim checkedValue As String = "=true"
        Dim uncheckedValue As String = "=false"
        Dim nocount As String = "NOCOUNT"
        For Each dr As DataRow In dtAnzahl.Rows
            For Each k As BarItem In FilterControls.Where(Function(x) TypeOf x Is BarCheckItem And Me.GetGroup(x).Tag <> nocount)
                If k.Tag.ToString.EndsWith(checkedValue) Then
                    If Not dicAnzahl.ContainsKey(k) Then dicAnzahl.Add(k, 0)
                    ' The column name is the Tag with "=true" removed, e.g. "Aktiv=true" reads
                    ' column "Aktiv".
                    If Val(dr(k.Tag.ToString.Replace(checkedValue, ""))) = True Then
                        dicAnzahl(k) += 1
                    End If
                ElseIf k.Tag.ToString.EndsWith(uncheckedValue) Then
                    If Not dicAnzahl.ContainsKey(k) Then dicAnzahl.Add(k, 0)
                    If Val(dr(k.Tag.ToString.Replace(uncheckedValue, ""))) = False Then
                        dicAnzahl(k) += 1
                    End If
                End If
            Next
        Next
        For Each k As BarItem In FilterControls.Where(Function(x) Me.GetGroup(x).Tag <> nocount)
            ' Keeps "=true"/"=false" check items in the result with 0 when the filtered view has
            ' no rows.
            If TypeOf k Is BarCheckItem AndAlso Not dicAnzahl.ContainsKey(k) AndAlso (k.Tag.ToString.EndsWith(checkedValue) OrElse k.Tag.ToString.EndsWith(uncheckedValue)) Then dicAnzahl.Add(k, 0)
            If Not k.Tag.ToString.EndsWith(checkedValue) AndAlso Not k.Tag.ToString.EndsWith(uncheckedValue) Then
                If Not dicAnzahl.ContainsKey(k) Then dicAnzahl.Add(k, 0)
                ' Any other tag, edit items included, is evaluated as a DataTable.Select
                ' expression on the filtered copy.
                dicAnzahl(k) = dtAnzahl.Select(CStr(k.Tag)).Length
            End If
        Next

        Return dicAnzahl
    End Function
    Public Sub SetFilterReset(Optional Gridcontrol As DevExpress.XtraGrid.GridControl = Nothing)
        ' Handlers are detached so clearing each item doesn't start its own filter pass; one pass
        ' runs afterwards.
        SetFilterHandler(False)
        For Each k As BarItem In FilterControls
            If TypeOf k Is BarCheckItem Then
                DirectCast(k, BarCheckItem).Checked = False
            End If
            If TypeOf k Is BarEditItem Then
                DirectCast(k, BarEditItem).EditValue = ""
            End If
        Next
        SetFilterHandler(True)
        SetFilter(Nothing, EventArgs.Empty)
        If Not IsNothing(Gridcontrol) Then
            ' Also clears the grid's own column filters and find-panel text, which the row filter
            ' doesn't cover.
            DirectCast(Gridcontrol.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).ClearColumnsFilter()
            DirectCast(Gridcontrol.DefaultView, DevExpress.XtraGrid.Views.Grid.GridView).FindFilterText = ""
        End If
    End Sub

    ''' <summary>
    ''' Removes the summaries of columns set to Sum and blocks the summary context menu so they
    ''' can't be added again.
    ''' </summary>
    Public Sub Suppress_DX_Summary(view As GridView)
        AddHandler view.PopupMenuShowing, AddressOf vwKundenliste_PopupMenuShowing
        For Each column As GridColumn In view.Columns
            If column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum Then
                column.Summary.Clear()
            End If
        Next
    End Sub
    Public Sub vwKundenliste_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        If e.MenuType = GridMenuType.Summary Then e.Allow = False
    End Sub


End Class
End Namespace
