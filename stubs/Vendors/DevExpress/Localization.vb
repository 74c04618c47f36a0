' Stand-in for the localizer base classes the program inherits (GermanGridLocalizer, GermanEditorsLocalizer):
' each answers a text per string id; Active holds the localizer the stand-in grid reads its captions from.
' The default text is the id's name split into words ("Find"/"Clear" for the find panel's buttons).

Namespace DevExpress.XtraGrid.Localization

    Public Enum GridStringId
        EmptyGroupDataText
        FindControlClearButton
        FindControlFindButton
        FindControlNClearButton
        FindControlTextDefault
        GroupPanelText
        MenuColumnBestFit
        MenuColumnBestFitAllColumns
        MenuColumnClearAllSorting
        MenuColumnClearSorting
        MenuColumnColumnCustomization
        MenuColumnFilterEditor
        MenuColumnGroup
        MenuColumnHideAutoFilterRow
        MenuColumnHideFindPanel
        MenuColumnHideGroupPanel
        MenuColumnRemoveColumn
        MenuColumnShowAutoFilterRow
        MenuColumnShowFindPanel
        MenuColumnShowGroupPanel
        MenuColumnSortAscending
        MenuColumnSortDescending
        MenuColumnUnGroup
    End Enum

    Public Class GridLocalizer
        Private Shared _active As GridLocalizer

        ''' <summary>The localizer in use; a plain one until the program sets its own.</summary>
        Public Shared Property Active As GridLocalizer
            Get
                If _active Is Nothing Then _active = New GridLocalizer
                Return _active
            End Get
            Set(value As GridLocalizer)
                _active = value
            End Set
        End Property

        Public Overridable ReadOnly Property Language As String
            Get
                Return "English"
            End Get
        End Property

        Public Overridable Function GetLocalizedString(id As GridStringId) As String
            Select Case id
                Case GridStringId.FindControlFindButton
                    Return "Find"
                Case GridStringId.FindControlClearButton
                    Return "Clear"
                Case Else
                    Return Global.DevExpress.XtraEditors.Controls.Localizer.SplitWords(id.ToString())
            End Select
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum StringId
        CopyMenuItem
        CutMenuItem
        DeleteMenuItem
        FilterOperatorAnyOf
        FilterOperatorBeginsWith
        FilterOperatorBetween
        FilterOperatorContains
        FilterOperatorEndsWith
        FilterOperatorEquals
        FilterOperatorGreater
        FilterOperatorGreaterOrEqual
        FilterOperatorLess
        FilterOperatorLessOrEqual
        FilterOperatorLike
        FilterOperatorNone
        FilterOperatorNoneOf
        FilterOperatorNotBetween
        FilterOperatorNotContains
        FilterOperatorNotEquals
        FilterOperatorNotLike
        PasteMenuItem
        UWSO_LoadMenuItem
        UWSO_SaveMenuItem
    End Enum

    Public Class Localizer
        Private Shared _active As Localizer

        ''' <summary>The localizer in use; a plain one until the program sets its own.</summary>
        Public Shared Property Active As Localizer
            Get
                If _active Is Nothing Then _active = New Localizer
                Return _active
            End Get
            Set(value As Localizer)
                _active = value
            End Set
        End Property

        Public Overridable ReadOnly Property Language As String
            Get
                Return "English"
            End Get
        End Property

        Public Overridable Function GetLocalizedString(id As StringId) As String
            Return SplitWords(id.ToString())
        End Function

        ''' <summary>"FilterOperatorBeginsWith" becomes "Filter Operator Begins With".</summary>
        Friend Shared Function SplitWords(name As String) As String
            Return System.Text.RegularExpressions.Regex.Replace(name.Replace("_", " "), "(?<=[a-z])(?=[A-Z])", " ")
        End Function
    End Class

End Namespace
