Imports DevExpress
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraEditors.Controls

Namespace AIS
''' <summary>
''' Supplies German texts for DevExpress grid menus, find panels and editor context menus and filter
''' operators by overriding the localizer lookup method. Each of the two localizer classes checks
''' _SPR before anything else and hands every request to the DevExpress base implementation unless
''' the value is "DE". In the "DE" case a Select maps known ids to fixed texts, and any id without a
''' matching Case drops through to the base text. The grid localizer returns literals directly,
''' while the editors localizer passes each text through Sprache first. The first class declares no
''' members.
''' </summary>
Public Class clsDXLocalizer


End Class

''' <summary>
''' Returns fixed German texts only when _SPR is "DE". Every other language, and any id not listed,
''' falls back to the DevExpress default text.
''' </summary>
Public Class GermanGridLocalizer
    Inherits GridLocalizer
    ''' <summary>
    ''' The name is fixed and does not depend on _SPR, so this localizer reports "Deutsch" even
    ''' while it is passing default texts through for another language.
    ''' </summary>
    Public Overrides ReadOnly Property Language() As String
        Get
            Return "Deutsch"
        End Get
    End Property

    ''' <summary>
    ''' The result is found in three steps: the _SPR check, then a Select returning a literal for
    ''' each listed id, then the base lookup for everything else. For example, with _SPR "DE",
    ''' MenuColumnBestFit returns "Optimale Spaltenbreite", but with any other _SPR value the same
    ''' id returns the DevExpress default.
    ''' </summary>
    Public Overrides Function GetLocalizedString(ByVal id As GridStringId) As String
        ' The empty initial value is never returned, because str is only returned after it has
        ' been assigned the base text.
        Dim str As String = ""
        If _SPR <> "DE" Then
            Return MyBase.GetLocalizedString(id)
        End If
        ' Each listed id returns at once, so the order of the cases does not matter, and no two
        ' cases share an id.
        Select Case id
            Case GridStringId.GroupPanelText
                Return "Ziehen Sie eine Spaltenüberschrift in diesen Bereich, um nach dieser zu gruppieren"
            Case GridStringId.MenuColumnSortAscending
                Return "Aufsteigend sortieren"
            Case GridStringId.MenuColumnSortDescending
                Return "Absteigend sortieren"
            Case GridStringId.MenuColumnClearSorting
                Return "Sortierung entfernen"
            Case GridStringId.MenuColumnClearAllSorting
                Return "Alle Sortierungen entfernen"
            Case GridStringId.MenuColumnGroup
                Return "Nach dieser Spalte gruppieren"
            Case GridStringId.MenuColumnShowGroupPanel
                Return "Gruppierungsfeld anzeigen"
            Case GridStringId.MenuColumnHideGroupPanel
                Return "Gruppierungsfeld ausblenden"
            Case GridStringId.MenuColumnUnGroup
                Return "Gruppierung aufheben"
            Case GridStringId.MenuColumnRemoveColumn
                Return "Spalte entfernen"
            Case GridStringId.MenuColumnColumnCustomization
                Return "Spaltenauswahl"
            Case GridStringId.MenuColumnBestFit
                Return "Optimale Spaltenbreite"
            Case GridStringId.MenuColumnBestFitAllColumns
                Return "Optimale Breite (alle Spalten)"
            Case GridStringId.MenuColumnFilterEditor
                ' The "&" marks "b" as the menu access key, so it must stay inside the word.
                Return "Filter &bearbeiten"
            Case GridStringId.MenuColumnShowFindPanel
                Return "Suche einblenden"
            Case GridStringId.MenuColumnHideFindPanel
                Return "Suche ausblenden"
            Case GridStringId.MenuColumnShowAutoFilterRow
                Return "Autofilterzeile anzeigen"
            Case GridStringId.MenuColumnHideAutoFilterRow
                Return "Autofilterzeile ausblenden"
            Case GridStringId.EmptyGroupDataText
                Return "Kann gruppieren"
            Case GridStringId.FindControlNClearButton
                Return "Filter aufheben"
            Case GridStringId.FindControlTextDefault
                Return "Bitte Suchtext hier eingeben..."
            Case GridStringId.FindControlFindButton
                Return "Finden"
            Case GridStringId.FindControlClearButton
                Return "Leeren"

        End Select
        ' Reached only for GridStringId values not listed above, so every grid text not translated
        ' here keeps the DevExpress wording.
        str = MyBase.GetLocalizedString(id)
        Return str
    End Function

End Class
''' <summary>
''' Unlike the grid localizer, these texts pass through Sprache, so they can be translated again for
''' other languages. That only happens when _SPR is "DE", because other values return the default
''' first.
''' </summary>
Public Class GermanEditorsLocalizer
    Inherits Localizer
    ''' <summary>
    ''' Like the grid localizer, the name stays constant whatever _SPR holds.
    ''' </summary>
    Public Overrides ReadOnly Property Language() As String
        Get
            Return "Deutsch"
        End Get
    End Property

    ''' <summary>
    ''' The lookup follows the same order as the grid localizer: the _SPR check, then the Select,
    ''' then the base fallback. The difference is that each matched text is handed to Sprache, and
    ''' its result is what gets returned. That result is worked out on every call, because nothing
    ''' is stored in this class.
    ''' </summary>
    Public Overrides Function GetLocalizedString(ByVal id As StringId) As String
        If _SPR <> "DE" Then
            Return MyBase.GetLocalizedString(id)
        End If
        Select Case id
            Case StringId.CutMenuItem
                Return Sprache("Ausschneiden")
            Case StringId.CopyMenuItem
                Return Sprache("Kopieren")
            Case StringId.PasteMenuItem
                Return Sprache("Einfugen")
            Case StringId.DeleteMenuItem
                Return Sprache("Löschen")
            Case StringId.UWSO_LoadMenuItem
                Return Sprache("Laden")
            Case StringId.UWSO_SaveMenuItem
                Return Sprache("Speichern")
            Case StringId.FilterOperatorEquals
                Return Sprache("ist gleich")
            Case StringId.FilterOperatorNotEquals
                Return Sprache("ist ungleich")
            Case StringId.FilterOperatorContains
                Return Sprache("enthält")
            Case StringId.FilterOperatorNotContains
                Return Sprache("enthält nicht")
            Case StringId.FilterOperatorLike
                Return Sprache("ähnelt")
            Case StringId.FilterOperatorNotLike
                Return Sprache("ähnelt nicht")
            Case StringId.FilterOperatorBeginsWith
                Return Sprache("beginnt mit")
            Case StringId.FilterOperatorEndsWith
                Return Sprache("endet mit")
            Case StringId.FilterOperatorGreater
                Return Sprache("ist größer als")
            Case StringId.FilterOperatorGreaterOrEqual
                Return Sprache("ist größer oder gleich als")
            Case StringId.FilterOperatorLess
                Return Sprache("ist kleiner als")
            Case StringId.FilterOperatorLessOrEqual
                Return Sprache("ist kleiner oder gleich als")
            ' These operators have no body, so they fall out of the Select and get the DevExpress
            ' default text.
            Case StringId.FilterOperatorBetween
            Case StringId.FilterOperatorNotBetween
            Case StringId.FilterOperatorNone
            Case StringId.FilterOperatorAnyOf
            Case StringId.FilterOperatorNoneOf
        End Select
        ' Shared fallback for ids with no Case and for the cases listed with no body, so both
        ' groups return the DevExpress default text.
        Return MyBase.GetLocalizedString(id)
    End Function

End Class


End Namespace
