' Lets the user enter surname, name, sex, birthplace and birth date to compute an Italian fiscal
' code through DF_CodiceFiscale_Funzioni, or paste a code to fill those fields back in. Pressing
' Enter moves focus along a fixed chain: surname, name, sex, place, day, month, year. Pressing
' Enter in the year box, or the year reaching four characters, runs the calculation, and Enter in
' the code box runs the reverse decoding. Typing a place offers autocompletion and, when there are
' several candidates, a ListComuni list whose chosen item fills the place, province and place
' code. The owner object handed in through set_Class is notified when the form closes.
Imports JalbeNia.Business.DF_MiniOffice
Imports JalbeNia.Business.DF_MiniOffice.CodiceFiscale

Friend Class CodFisc_form
    Inherits System.Windows.Forms.Form

    ' Attributi privati
    Private InternalClass As Object
    Private ComboComuniLoaded As Boolean

    Public Sub set_Class(ByVal Oggetto As Object)
        Me.InternalClass = Oggetto
    End Sub

    Private Sub CodFisc_form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The call is resolved at run time, so the stored object must expose a ChiudiLayout method
        ' with no arguments.
        Me.InternalClass.ChiudiLayout()
    End Sub

    Private Sub CodFisc_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The label shows the current year. Under On Error Resume Next, a failure here just leaves
        ' the label as designed.
        Label_Year.Text = Microsoft.VisualBasic.Year(Today())
    End Sub

    Public Sub ShowTaskBar(ByVal Value As Boolean)
        Me.ShowInTaskbar = Value
    End Sub

    Private Sub Text_Luogo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Luogo.GotFocus
        Text_Luogo.Text = UCase(Text_Luogo.Text)
    End Sub

    Private Sub Text_Luogo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Luogo.LostFocus
        ' While ListComuni is visible, clicking it takes focus away from this box. Leaving early
        ' stops the lookup below from overwriting the province and code before ListComuni_Click
        ' fills them from the chosen item.
        If ListComuni.Visible = True Then Exit Sub
        Text_Luogo.Text = UCase(Text_Luogo.Text)
        Dim Prov As String = Nothing
        ' Prov is read back after the call, so the province box gets whatever the lookup left in
        ' it. The code box receives the returned place code, which CalcolaCodiceFiscale requires.
        Me.Text_Codice.Text = DF_CodiceFiscale_Funzioni.RestituisciCodicebyComune__(Me.Text_Luogo.Text, Prov)
        Me.Text_Provincia.Text = Prov
    End Sub

    Private Sub Text_Luogo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Luogo.KeyPress
        ' Character 13 is Enter. From the place box it jumps straight to the day, past the
        ' province and code boxes.
        If Asc(e.KeyChar) = 13 Then
            Me.Text_data_nascita_giorno.Focus()
        End If
    End Sub

    Private Sub Text_Codice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Codice.GotFocus
        Text_Codice.Text = UCase(Text_Codice.Text)
    End Sub

    Private Sub Text_Codice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Codice.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.Text_data_nascita_giorno.Focus()
        End If
    End Sub

    Private Sub Text_Codice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Codice.LostFocus
        Text_Codice.Text = UCase(Text_Codice.Text)
    End Sub

    Private Sub Text_data_nascita_anno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_data_nascita_anno.KeyPress
        If Asc(e.KeyChar) = 13 Then
            CalcolaCodiceFiscale()
        End If
    End Sub

    Private Sub Text_data_nascita_anno_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Text_data_nascita_anno.KeyUp
        ' Checks the length after each key release, so typing "1985" triggers the calculation on
        ' releasing the final 5. A year of any other length waits for Enter.
        If Len(Text_data_nascita_anno.Text) = 4 Then
            Text_data_nascita_anno.Text = UCase(Text_data_nascita_anno.Text)
            CalcolaCodiceFiscale()
        End If
    End Sub

    ''' <summary>
    ''' Checks the fields in on-screen order and stops at the first failure with a message, putting
    ''' focus in that box. Only when every check passes does it call CalcolaCodiceFiscale_ with the
    ''' trimmed values and the parsed birth date.
    ''' </summary>
    Private Sub CalcolaCodiceFiscale()
        On Error Resume Next
        Dim Cognome As String = Trim(txtCognome.Text)
        If Len(Cognome) < 2 Then
            MsgBox("Il cognome deve essere lungo almeno due caratteri!", MsgBoxStyle.Exclamation, "Problema con il cognome")
            txtCognome.Focus()
            Exit Sub
        End If

        Dim Nome As String = Trim(txtNome.Text)
        If Len(Nome) < 2 Then
            MsgBox("Il nome deve essere lungo almeno due caratteri!", MsgBoxStyle.Exclamation, "Problema con il nome")
            txtNome.Focus()
            Exit Sub
        End If

        Dim Sesso As String = Trim(TextSesso.Text)
        ' Compares the trimmed text as typed; the focus handlers of TextSesso uppercase the box,
        ' so a lowercase entry normally reaches this check already converted.
        If Sesso <> "M" And Sesso <> "F" Then
            MsgBox("Il sesso deve essere M o F !", MsgBoxStyle.Exclamation, "Problema con campo sesso")
            TextSesso.Focus()
            Exit Sub
        End If

        ' The place code is required, not the place name. A name the lookup did not match leaves
        ' the code empty and stops here, sending focus back to the place box.
        Dim Codice As String = Trim(Text_Codice.Text)
        If Codice = "" Then
            MsgBox("Inserire il comune di nascita!", MsgBoxStyle.Exclamation, "Problema con il comune di nascita")
            Text_Luogo.Focus()
            Exit Sub
        End If

        If VerificaDataNascita() Then
            Dim Risultato As String = DF_CodiceFiscale_Funzioni.CalcolaCodiceFiscale_(Cognome, Nome, DataNascita(), Sesso, Codice)
            ' Groups the result for display as 3-3-5-5 characters, for example "ABCDEFGHIJKLMNOP"
            ' becomes "ABC DEF GHIJK LMNOP". Mid returns empty text past the end, so a shorter
            ' result just shows fewer groups.
            Me.txtCodiceFiscale.Text = Microsoft.VisualBasic.Mid(Risultato, 1, 3) & " " & _
                Microsoft.VisualBasic.Mid(Risultato, 4, 3) & " " & _
                Microsoft.VisualBasic.Mid(Risultato, 7, 5) & " " & _
                Microsoft.VisualBasic.Mid(Risultato, 12, 5)
        End If
    End Sub

    Private Function VerificaDataNascita() As Boolean
        On Error Resume Next
        ' Val gives 0 for empty or non-numeric text, so that is rejected as below 1. Only ranges
        ' are checked here: day 1-31, month 1-12, year 1890-2200, then that the date exists.
        If (Val(Text_data_nascita_giorno.Text) < 1) Or (Val(Text_data_nascita_giorno.Text) > 31) Then
            MsgBox("Giorno non valido!", MsgBoxStyle.Exclamation, "Problema con il giorno di nascita")
            Text_data_nascita_giorno.Focus()
            VerificaDataNascita = False
            Exit Function
        ElseIf (Val(Text_data_nascita_mese.Text) < 1) Or (Val(Text_data_nascita_mese.Text) > 12) Then
            MsgBox("Mese non valido!", MsgBoxStyle.Exclamation, "Problema con il mese di nascita")
            Text_data_nascita_mese.Focus()
            VerificaDataNascita = False
            Exit Function
        ElseIf (Val(Text_data_nascita_anno.Text) < 1890) Or (Val(Text_data_nascita_anno.Text) > 2200) Then
            MsgBox("Anno non valido!", MsgBoxStyle.Exclamation, "Problema con l'anno di nascita")
            Text_data_nascita_anno.Focus()
            VerificaDataNascita = False
            Exit Function
        ElseIf Not IsDate(Text_data_nascita_giorno.Text & "/" & Text_data_nascita_mese.Text & "/" & Text_data_nascita_anno.Text) Then
            MsgBox("Data non valida!", MsgBoxStyle.Exclamation, "Problema con la data di nascita")
            Text_data_nascita_giorno.Focus()
            VerificaDataNascita = False
            Exit Function
        End If
        VerificaDataNascita = True
    End Function

    Private Function DataNascita() As Date
        On Error Resume Next
        ' Builds the same day/month/year string that VerificaDataNascita tested, so it is only
        ' meant to be called after that check returned True.
        DataNascita = CDate(Text_data_nascita_giorno.Text & "/" & Text_data_nascita_mese.Text & "/" & Text_data_nascita_anno.Text)
    End Function

    Private Sub Text_data_nascita_giorno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_data_nascita_giorno.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.Text_data_nascita_mese.Focus()
        End If
    End Sub

    Private Sub Text_data_nascita_giorno_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Text_data_nascita_giorno.KeyUp
    End Sub

    Private Sub Text_data_nascita_mese_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_data_nascita_mese.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.Text_data_nascita_anno.Focus()
        End If
    End Sub

    Private Sub Text_data_nascita_mese_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Text_data_nascita_mese.KeyUp
    End Sub

    Private Sub TextSesso_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextSesso.GotFocus
        Me.TextSesso.Text = UCase(Me.TextSesso.Text)
    End Sub

    Private Sub TextSesso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextSesso.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.Text_Luogo.Focus()
        End If
    End Sub

    Private Sub TextSesso_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextSesso.LostFocus
        Me.TextSesso.Text = UCase(Me.TextSesso.Text)
    End Sub

    ''' <summary>
    ''' Each tick polls the clipboard for a valid fiscal code, then lets pending window messages
    ''' run.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        Call checkClipboard()
        Call Application.DoEvents()
    End Sub

    Private Sub checkClipboard()
        Dim str As String = CodiceFiscaleFromClipboard()
        ' In Visual Basic a Nothing string compares equal to "", so a clipboard without a valid
        ' code fails this test.
        If str <> "" Then
        End If
    End Sub

    ''' <summary>
    ''' Removes every space before verifying, so the grouped display form "ABC DEF GHIJK LMNOP" is
    ''' accepted too. On success it reads the clipboard again and returns that text uppercased and
    ''' without spaces; otherwise it returns Nothing.
    ''' </summary>
    Private Function CodiceFiscaleFromClipboard() As String
        If Clipboard.ContainsText() = True Then
            Dim RetCode As String = Trim(Replace(Clipboard.GetText().ToString(), " ", ""))
            Dim Msgerror As String = ""
            If DF_CodiceFiscale_Funzioni.VerificaCodiceFiscale(RetCode, Msgerror) = True Then
                Return UCase(Trim(Replace(Clipboard.GetText().ToString(), " ", "")))
            End If
        End If
        Return Nothing
    End Function

    Private Sub txtCodiceFiscale_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodiceFiscale.GotFocus
        Me.txtCodiceFiscale.Text = UCase(Me.txtCodiceFiscale.Text)
    End Sub

    Private Sub txtCodiceFiscale_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodiceFiscale.KeyPress
        ' Enter in the code box runs the reverse direction: decode the code and refill the
        ' personal fields.
        If Asc(e.KeyChar) = 13 Then
            Me.txtCodiceFiscale.Text = UCase(Me.txtCodiceFiscale.Text)
            RicavaDatiUtente() ' cerca di ricavare i dati utente dal Codice fiscale
        End If
    End Sub

    Private Sub txtCodiceFiscale_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodiceFiscale.LostFocus
        Me.txtCodiceFiscale.Text = UCase(Me.txtCodiceFiscale.Text)
    End Sub

    Private Sub txtCognome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCognome.GotFocus
        Me.txtCognome.Text = UCase(Me.txtCognome.Text)
    End Sub

    Private Sub txtCognome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCognome.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.txtNome.Focus()
        End If
    End Sub

    Private Sub txtCognome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCognome.LostFocus
        Me.txtCognome.Text = UCase(Me.txtCognome.Text)
    End Sub

    Private Sub txtNome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNome.GotFocus
        Me.txtNome.Text = UCase(Me.txtNome.Text)
    End Sub

    Private Sub txtNome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNome.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Me.TextSesso.Focus()
        End If
    End Sub

    Private Sub txtNome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNome.LostFocus
        Me.txtNome.Text = UCase(Me.txtNome.Text)
    End Sub

    ''' <summary>
    ''' Strips spaces so the grouped form shown by CalcolaCodiceFiscale can be decoded directly. It
    ''' then verifies the code and decodes sex, birth date, place, province and place code into the
    ''' fields. Surname and name are blanked because the decoding does not return them.
    ''' </summary>
    Private Sub RicavaDatiUtente()
        On Error Resume Next
        Dim CodiceFiscaleOK As String
        Dim Data_Nascita As Date
        Dim Vett As String()
        Dim CodComune As String
        Dim Luogo As String
        Dim Provincia As String
        Dim Sesso As String = Nothing

        Luogo = Nothing
        Provincia = Nothing
        CodComune = Nothing

        CodiceFiscaleOK = Trim(Replace(txtCodiceFiscale.Text, " ", ""))
        If CodiceFiscaleOK = "" Then
            MsgBox("Inserire il codice fiscale!", MsgBoxStyle.Exclamation, "Problema con il codice fiscale")
            txtCodiceFiscale.Focus()
            Exit Sub
        End If

        Dim Msgerror As String = ""
        ' On failure the verification leaves its reason in Msgerror, and that reason is shown to
        ' the user as is.
        If DF_CodiceFiscale_Funzioni.VerificaCodiceFiscale(CodiceFiscaleOK, Msgerror) <> True Then
            MsgBox(Msgerror, MsgBoxStyle.Exclamation, "Problema con il codice fiscale")
            txtCodiceFiscale.Focus()
            Exit Sub
        End If

        Call DF_CodiceFiscale_Funzioni.RicavaDatiUtente_(CodiceFiscaleOK, Sesso, Data_Nascita, Luogo, Provincia, CodComune)

        txtCognome.Text = ""
        txtNome.Text = ""
        TextSesso.Text = Sesso

        ' Split turns the Date into text using the current culture's short date format. The
        ' indexes assume "/" separators in day/month/year order, so "05/03/1985" gives day 05,
        ' month 03, year 1985.
        Vett = Split(Data_Nascita, "/")
        Text_data_nascita_giorno.Text = Vett(0)
        Text_data_nascita_mese.Text = Vett(1)
        Text_data_nascita_anno.Text = Vett(2)

        Text_Luogo.Text = Luogo
        Text_Provincia.Text = Provincia
        Text_Codice.Text = CodComune
    End Sub

    ''' <summary>
    ''' Autocompletes the place name on every key release and shows a candidate list when several
    ''' places match the typed text.
    ''' </summary>
    Private Sub Text_Luogo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Text_Luogo.KeyUp
        On Error Resume Next

        Dim OldText As String = Nothing
        Dim Text As String = Me.Text_Luogo.Text

        If Trim(Text) = "" Then Exit Sub

        ' Province and code are filled from the best match straight away, even before the typed
        ' name matches it in full.
        Dim DetComune As JalbeNia.Business.DF_MiniOffice.CodiceFiscale.CodiceFiscale.DettagliComune = DF_CodiceFiscale_Funzioni.IntellisenseComuni_(Text)
        Me.Text_Provincia.Text = DetComune.Provincia
        Me.Text_Codice.Text = DetComune.Codice

        If e.KeyCode = Keys.Back And OldText <> "" Then
            OldText = OldText.Substring(1, Len(OldText) - 1)
            Me.Text_Luogo.Text = OldText
        End If

        If OldText = "" Then OldText = Me.Text_Luogo.Text

        ' When the typed text equals the match, ignoring case, or is a leading part of it, the box
        ' takes the full name. The untyped tail is then selected so the next keystroke overwrites
        ' it: typing "ROM" against "ROMA" shows "ROMA" with "A" selected.
        If DetComune.Codice <> Nothing Then
            If Me.Text_Luogo.Text.ToLower().Trim() = DetComune.Comune.ToLower().Trim() Then
                OldText = Me.Text_Luogo.Text
                Me.Text_Luogo.Text = DetComune.Comune
                Me.Text_Luogo.Select(Len(OldText), Len(Me.Text_Luogo.Text))
            ElseIf (StrComp(Me.Text_Luogo.Text, Microsoft.VisualBasic.Left(DetComune.Comune, Len(Me.Text_Luogo.Text))) = 0) Then
                OldText = Me.Text_Luogo.Text
                Me.Text_Luogo.Text = DetComune.Comune
                Me.Text_Luogo.Select(Len(OldText), Len(Me.Text_Luogo.Text))
            End If
        End If

        Dim retcode As JalbeNia.Business.DF_MiniOffice.CodiceFiscale.CodiceFiscale.DettagliComune() = Nothing
        ' Asks for up to 50 candidate places for the typed text, returned in retcode.
        DF_CodiceFiscale_Funzioni.ComuniNext(Text, retcode, 50)

        ' Three or more entries (upper bound above 1) fill and show the list, skipping blank
        ' names, in the form "Comune (Prov) [Codice]". Exactly two entries put the best match in
        ' the box and hide the list. Fewer hide the list.
        If UBound(retcode) > 1 Then
            Me.ListComuni.Items.Clear()
            For i As Integer = 0 To UBound(retcode)
                If Trim(retcode(i).Comune) <> "" Then
                    Me.ListComuni.Items.Add(retcode(i).Comune & " (" & retcode(i).Provincia & ") " & "[" & retcode(i).Codice & "]")
                End If
            Next
            Me.ListComuni.Visible = True
        ElseIf UBound(retcode) = 1 Then
            Me.Text_Luogo.Text = DetComune.Comune
            Me.ListComuni.Visible = False
        Else
            Me.ListComuni.Visible = False
        End If
    End Sub

    Private Sub ListComuni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListComuni.Click
        On Error Resume Next
        ' Reverses the list item format: the name is the text before "(", the province sits
        ' between the parentheses, and the code sits between the brackets. For example, "NAME (PR)
        ' [CODE]" gives NAME, PR and CODE.
        Dim Comune As String = Trim(Microsoft.VisualBasic.Mid(Me.ListComuni.Text, 1, InStr(1, Me.ListComuni.Text, "(") - 1))
        Me.Text_Luogo.Text = Comune
        Dim Provincia As String = Trim(Microsoft.VisualBasic.Mid(Me.ListComuni.Text, InStr(1, Me.ListComuni.Text, "(") + 1, InStr(1, Me.ListComuni.Text, ")") - InStr(1, Me.ListComuni.Text, "(") - 1))
        Me.Text_Provincia.Text = Provincia
        Dim Codice As String = Trim(Microsoft.VisualBasic.Mid(Me.ListComuni.Text, InStr(1, Me.ListComuni.Text, "[") + 1, InStr(1, Me.ListComuni.Text, "]") - InStr(1, Me.ListComuni.Text, "[") - 1))
        Me.Text_Codice.Text = Codice
        ' Focus moves on to the day, as Enter in the place box would. Hiding the list afterwards
        ' lets the next LostFocus of the place box run its lookup again.
        Me.Text_data_nascita_giorno.Focus()
        Me.ListComuni.Visible = False
    End Sub

End Class
