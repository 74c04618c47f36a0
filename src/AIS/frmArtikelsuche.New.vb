' Sets up the search form and frees its designer components when it is disposed, while keeping a
' SQL filter string, string lists, an ArrayList and a SqlDataAdapter as per-form state.
Imports System.Data.SqlClient

Namespace AIS
Partial Public Class frmArtikelsuche
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

#Region "SQL_FILTER"
    Private SQL_Filter As String = ""
    Private sqlItems As New List(Of String)
#End Region

#Region "LISTE ANLEGEN"
    Public datenadapter As New SqlDataAdapter


    Private lstValue As New List(Of String)
    Public ART As New ArrayList

#End Region

    ''' <summary>
    ''' InitializeComponent runs first so the designer-built controls exist before anything uses the
    ''' form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit Dispose call, and only when the designer
        ' created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
