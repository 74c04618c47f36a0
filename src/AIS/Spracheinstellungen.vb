' Translates German UI text into the language code held in _SPR, using the Messages and Words
' tables as lookups. sprache does the actual lookup, and sprache_SAI, sprache_SER and sprache_FAR
' pick which part of a string to pass to it. All four return the input unchanged when it is empty.
' Untranslated text falls back to the German wording.
Namespace AIS
Module Spracheinstellungen
    Public Function sprache(ByVal txt As String) As String
        If txt = "" Then
            Return txt
        ElseIf _SPR = "DE" Then
            If txt.StartsWith("MSG") Then
                ' MSG strings must be at least 8 characters long, or Substring throws.
                Return txt.Substring(8)
            Else
                Return txt
            End If
        Else
            If txt.StartsWith("MSG") Then
                ' The first 6 characters form the MSGID key. For "MSG012: Hallo", the lookup uses
                ' "MSG012".
                Dim rows() As dsAIS.MessagesRow = Messages.Select("MSGID = '" & txt.Substring(0, 6) & "'")
                ' If no translation is found, this German remainder is returned. For "MSG012:
                ' Hallo", that is "Hallo".
                txt = txt.Substring(8)
                If rows.Length > 0 Then
                    ' Any code not listed here, or a null column, falls through to the German
                    ' fallback.
                    Select Case _SPR
                        Case "CZ"
                            If Not rows(0).IsCZNull Then Return rows(0).CZ
                        Case "DK"
                            If Not rows(0).IsDKNull Then Return rows(0).DK
                        Case "EN"
                            If Not rows(0).IsENNull Then Return rows(0).EN
                        Case "ES"
                            If Not rows(0).IsESNull Then Return rows(0).ES
                        Case "FI"
                            If Not rows(0).IsFINull Then Return rows(0).FI
                        Case "FR"
                            If Not rows(0).IsFRNull Then Return rows(0).FR
                        Case "IT"
                            If Not rows(0).IsITNull Then Return rows(0).IT
                        Case "NL"
                            If Not rows(0).IsNLNull Then Return rows(0).NL
                        Case "PL"
                            If Not rows(0).IsPLNull Then Return rows(0).PL
                        Case "SE"
                            If Not rows(0).IsSENull Then Return rows(0).SE
                    End Select
                End If
                Return txt
            Else
                ' Apostrophes are removed only from the filter value. A word containing them can
                ' match only a DE entry stored without them, and the original text is returned on
                ' a miss.
                Dim rows() As dsAIS.WordsRow = Words.Select("DE = '" & txt.Replace("'", "") & "'")
                If rows.Length > 0 Then
                    Select Case _SPR
                        Case "CZ"
                            If Not rows(0).IsCZNull Then Return rows(0).CZ
                        Case "DK"
                            If Not rows(0).IsDKNull Then Return rows(0).DK
                        Case "EN"
                            If Not rows(0).IsENNull Then Return rows(0).EN
                        Case "ES"
                            If Not rows(0).IsESNull Then Return rows(0).ES
                        Case "FI"
                            If Not rows(0).IsFINull Then Return rows(0).FI
                        Case "FR"
                            If Not rows(0).IsFRNull Then Return rows(0).FR
                        Case "IT"
                            If Not rows(0).IsITNull Then Return rows(0).IT
                        Case "NL"
                            If Not rows(0).IsNLNull Then Return rows(0).NL
                        Case "PL"
                            If Not rows(0).IsPLNull Then Return rows(0).PL
                        Case "SE"
                            If Not rows(0).IsSENull Then Return rows(0).SE
                    End Select
                End If
            End If
            Return txt
        End If
    End Function
    Public Function sprache_SAI(ByVal txt As String) As String
        If txt = "" OrElse _SPR = "DE" Then
            Return txt
        Else
            ' Only the first space-separated token is translated. For "Pumpe 3", the token is
            ' "Pumpe".
            Dim st2 As String = txt.Split(" "c)(0)
            ' Replace swaps every occurrence of the token, not only the leading one.
            Return txt.Replace(st2, sprache(st2))
        End If
    End Function
    Public Function sprache_SER(ByVal txt As String) As String
        If txt = "" OrElse _SPR = "DE" Then
            Return txt
        Else
            Dim nr As String = AISUtils.ohneZahl(txt)
            ' The part returned by ohneZahl is translated and substituted back into txt wherever
            ' it occurs.
            Return txt.Replace(nr, sprache(nr))
        End If
    End Function

    Public Function sprache_FAR(ByVal txt As String) As String
        If String.IsNullOrEmpty(txt) Then
            Return txt
        ElseIf txt.Contains("/") = False Then

            Return sprache(txt)

        Else
            Dim items As List(Of String) = New List(Of String)()
            Dim itm() As String
            ' Each slash-separated piece is translated on its own and rejoined. "Rot/Blau" gives
            ' sprache("Rot") & "/" & sprache("Blau"). An empty piece from "//" stays empty.
            itm = txt.Split("/"c)
            For Each fr As String In itm
                items.Add(sprache(fr))
            Next fr

            Dim st As String = String.Join("/", items.ToArray)
            Return st

        End If

    End Function
End Module
End Namespace
