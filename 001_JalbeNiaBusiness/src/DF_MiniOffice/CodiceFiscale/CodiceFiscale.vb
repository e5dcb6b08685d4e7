' Computes an Italian codice fiscale from personal data, decodes one back into sex, birth date and
' birthplace, lists municipalities and checks a partita IVA. Each public method forwards to a
' private or module-level helper. Validation problems and caught errors are reported only through
' the Errors event, while the method returns Nothing or a default structure. A single form
' instance held in MyCodFisc_form is rebuilt by VisualizzaLayout and torn down by ChiudiLayout,
' and ChiusuraLayout is raised when the layout closes.
Imports JalbeNia.Business.DF_MiniOffice.DF_Base
Imports JalbeNia.Business.DF_MiniOffice.CodiceFiscale.DF_CodiceFiscale_Funzioni

Namespace DF_MiniOffice.CodiceFiscale
    Public Class CodiceFiscale


#Region " Enumerations & Structures "

        Public Enum SessoType
            Maschio
            Femmina
        End Enum

        ''' <summary>
        ''' Serves both as input to the calculation and as the decoding result; the decoding path
        ''' fills sex, birth date and birthplace but leaves Cognome and Nome unset.
        ''' </summary>
        Public Structure DatiPersona
            Dim Cognome As String
            Dim Nome As String
            Dim DataNascita As DateTime
            Dim Sesso As SessoType
            Dim LuogoNascita As DettagliComune
        End Structure

        ''' <summary>
        ''' The decoding path in this class never fills CAP.
        ''' </summary>
        Public Structure DettagliComune
            Dim Comune As String
            Dim Provincia As String
            Dim CAP As String
            Dim Codice As String
        End Structure

#End Region

#Region " Internal & Private "
        ''' <summary>
        ''' Provincia is ByRef, so any value the helper assigns to it reaches the caller's variable.
        ''' </summary>
        Friend Function RestituisciCodicebyComune_(ByVal Comune As String, ByRef Provincia As String) As String
            Return RestituisciCodicebyComune__(Comune, Provincia)
        End Function


#Region " Thread member functions "

#Region " Importazione Dati - Lista Comuni "

#Region " Comuni - Legacy Delegate "

        Private Function getComuniLocale() As DettagliComune()
            ' The loader runs on every call, before ElencoComuni is read.
            Call Carica_CodiciFiscaliComuni()
            Dim Elenco As DettagliComune() = ElencoComuni
            If ControlIsDemo() = True Then
                ' ReDim Preserve allocates a new array for Elenco, so ElencoComuni keeps its full
                ' length. Length / 2 is a Double that is rounded to even to give the new upper
                ' bound: 10 entries give bound 5, so 6 are kept; 7 entries give 3.5, which rounds
                ' to 4, so 5 are kept.
                ReDim Preserve Elenco(Elenco.Length / 2)
            End If
            Return Elenco
        End Function

#End Region

#Region " Dati Persona - Legacy Delegate "

        ''' <summary>
        ''' Normalises and validates the fields, then delegates the actual encoding to
        ''' CalcolaCodiceFiscale_ with sex reduced to "M" or "F".
        ''' </summary>
        Private Function CalcolaCodiceFiscaleLocale(ByVal Dati As DatiPersona) As String
            On Error GoTo ErroreCalcolo

            Dim Sesso As String
            If Dati.Sesso = SessoType.Maschio Then
                Sesso = "M"
            Else
                Sesso = "F"
            End If

            ' Trim and UCase change only the local copy, because Dati is passed ByVal; " ab "
            ' becomes "AB" and passes the two-character check.
            Dati.Cognome = UCase(Trim(Dati.Cognome))
            If Len(Dati.Cognome) < 2 Then RaiseEvent Errors("Il cognome deve essere lungo almeno due caratteri!") : Return Nothing

            Dati.Nome = UCase(Trim(Dati.Nome))
            If Len(Dati.Nome) < 2 Then RaiseEvent Errors("Il nome deve essere lungo almeno due caratteri!") : Return Nothing

            Dati.LuogoNascita.Codice = UCase(Trim(Dati.LuogoNascita.Codice))
            If Dati.LuogoNascita.Codice = "" Then RaiseEvent Errors("Inserire il comune di nascita!") : Return Nothing

            ' In demo mode this only warns. Execution continues to the calculation.
            If ControlIsDemo() = True Then RaiseEvent Errors("Nella versione demo la data di nascita è modificata!")
            ' If the date check fails, or an error is raised, no Return runs and
            ' the caller gets Nothing; the reason arrives only through the Errors event.
            If VerificaDataNascita(Dati.DataNascita) = True Then _
                Return CalcolaCodiceFiscale_(Dati.Cognome, Dati.Nome, Dati.DataNascita, Sesso, Dati.LuogoNascita.Codice)
            ' Keeps control from falling into the error handler when the date check fails.
            Exit Function
ErroreCalcolo:
            RaiseEvent Errors(Err.Description)
            Return Nothing
        End Function

        ''' <summary>
        ''' With On Error Resume Next, a failing check does not abort. Execution moves on to the
        ''' next test.
        ''' </summary>
        Private Function VerificaDataNascita(ByVal DataNascita As DateTime) As Boolean
            On Error Resume Next

            If Day(DataNascita) < 1 Or Day(DataNascita) > 31 Then
                RaiseEvent Errors("Giorno non valido!")
                VerificaDataNascita = False
                Exit Function
            End If

            If Month(DataNascita) < 1 Or Month(DataNascita) > 12 Then
                RaiseEvent Errors("Mese non valido!")
                VerificaDataNascita = False
                Exit Function
            End If

            ' Accepts years 1890 to 2200 inclusive, so a 1889 birth date is rejected with "Anno
            ' non valido!".
            If Year(DataNascita) < 1890 Or Year(DataNascita) > 2200 Then
                RaiseEvent Errors("Anno non valido!")
                VerificaDataNascita = False
                Exit Function
            End If

            VerificaDataNascita = True
        End Function

#End Region

#Region " Dati Utente - Legacy Delegate "

        ''' <summary>
        ''' Validates the code first, then lets RicavaDatiUtente_ fill the local variables by
        ''' reference and copies them into a DatiPersona.
        ''' </summary>
        Private Function CalcolaDatiUtenteLocale(ByVal CodiceFiscale As String) As DatiPersona
            On Error GoTo ErroreDati

            Dim Sesso As String = Nothing
            Dim DataNascita As DateTime
            Dim LuogoNascita As String = Nothing
            Dim CodiceLuogo As String = Nothing
            Dim Provincia As String = Nothing
            Dim Dati As DatiPersona

            Dim Risultato As String = ""
            ' The validator writes its failure text into Risultato, which is then forwarded
            ' through Errors.
            If VerificaCodiceFiscale(CodiceFiscale, Risultato) = False Then RaiseEvent Errors(Risultato) : Return Nothing

            Call RicavaDatiUtente_(CodiceFiscale, Sesso, DataNascita, LuogoNascita, Provincia, CodiceLuogo)

            ' Any letter other than F or M leaves Sesso at its default value, Maschio.
            If Sesso = "F" Then Dati.Sesso = SessoType.Femmina
            If Sesso = "M" Then Dati.Sesso = SessoType.Maschio
            Dati.DataNascita = DataNascita
            Dati.LuogoNascita.Comune = LuogoNascita
            Dati.LuogoNascita.Provincia = Provincia
            Dati.LuogoNascita.Codice = CodiceLuogo

            Return Dati
' Return Nothing on a structure yields a DatiPersona with every field at its default. Callers
' cannot tell failure from the value alone and must watch Errors.
ErroreDati:
            RaiseEvent Errors(Err.Description)
            Return Nothing
        End Function

#End Region

#End Region

#Region " Layout closing "

        ''' <summary>
        ''' The event fires only when CheckControl equals CheckString. Calling with no argument
        ''' compares CheckString against an empty string.
        ''' </summary>
        Public Sub Event_SendLayoutClosing(Optional ByVal CheckControl As String = "")
            If CheckString = CheckControl Then RaiseEvent ChiusuraLayout()
        End Sub

#End Region

#End Region

#End Region

        ''' <summary>
        ''' Created with the instance. VisualizzaLayout replaces it and ChiudiLayout sets it to
        ''' Nothing.
        ''' </summary>
        Private MyCodFisc_form As New CodFisc_form

#Region " Legacy Events "

        Public Event ChiusuraLayout()
        Public Event Errors(ByVal Description As String)

#End Region

#Region " Public Interface "

#Region " Restituisce Codice ISTAT comune "

        Public Function get_CodiceComune(ByVal Comune As String, ByVal Provincia As String) As String
            Return get_CodiceComune_(Comune, Provincia)
        End Function

#End Region

#Region " Komparatore - Comuni "
        Public Function getComuni() As DettagliComune()
            Return getComuniLocale()
        End Function
#End Region

#Region " Komparatore - Dati Persona "
        Public Function CalcolaCodiceFiscale(ByVal Dati As DatiPersona) As String
            Return CalcolaCodiceFiscaleLocale(Dati)
        End Function
#End Region

#Region " Komparatore - Dati Utente "
        Public Function CalcolaDatiUtente(ByVal CodiceFiscale As String) As DatiPersona
            Return CalcolaDatiUtenteLocale(CodiceFiscale)
        End Function

#End Region

#Region " Intellisense comuni "

        ''' <summary>
        ''' If the helper throws, Resume Next lets the function end with a DettagliComune whose
        ''' fields are all Nothing.
        ''' </summary>
        Public Function IntelliSenseComuni(ByVal ComuneParziale As String) As DettagliComune
            On Error Resume Next
            Return IntellisenseComuni_(ComuneParziale)
        End Function

#End Region

#Region " ChiudiLayout "

        ''' <summary>
        ''' A second call finds MyCodFisc_form already Nothing. Resume Next swallows the resulting
        ''' errors, and ChiusuraLayout is still raised.
        ''' </summary>
        Public Sub ChiudiLayout()
            On Error Resume Next
            MyCodFisc_form.Hide()
            MyCodFisc_form.Dispose()
            MyCodFisc_form = Nothing
            RaiseEvent ChiusuraLayout()
        End Sub

#End Region

#Region " Partita IVA "
        Public Function VerificaPartitaIVA(ByVal PartitaIVA As String) As Boolean
            ' A blank or whitespace-only value returns False without calling CheckPartitaIva.
            If Trim(PartitaIVA) = "" Then
                Return False
            Else
                Return Business.DF_CodiceFiscale_Funzioni.CheckPartitaIva(PartitaIVA)
            End If
        End Function
#End Region

#Region " VisualizzaLayout "

        Public Sub VisualizzaLayout(Optional ByVal ShowCompany As Boolean = True, Optional ByVal AlternateCompany As String = "softwarehouse.example", Optional ByVal TransparencyMax As Integer = 100, Optional ByVal ShowInTaskBar As Boolean = False)
            On Error Resume Next
            ' Any earlier form is disposed before a new one is built, so repeated calls never
            ' leave two layouts open.
            If MyCodFisc_form IsNot Nothing Then MyCodFisc_form.Dispose()
            MyCodFisc_form = Nothing
            MyCodFisc_form = New CodFisc_form
            MyCodFisc_form.set_Class(Me)
            ' TransparencyMax is a percentage and Opacity runs from 0 to 1, so the default of 100
            ' gives a fully opaque window.
            MyCodFisc_form.Opacity = TransparencyMax / 100
            MyCodFisc_form.Label_Dalvotec.Text = AlternateCompany
            MyCodFisc_form.Label_Dalvotec.Visible = ShowCompany
            MyCodFisc_form.ShowTaskBar(ShowInTaskBar)
            MyCodFisc_form.Show()
            MyCodFisc_form.set_Class(Me)
        End Sub

#End Region

#Region " Version "

        Public Function version() As String
            ' CStr converts whatever the key-generator call returns into the string result.
            Return CStr(DalvotecKeyGen.version(False))
        End Function

#End Region

#End Region

    End Class
End Namespace
