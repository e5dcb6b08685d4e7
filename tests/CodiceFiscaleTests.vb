Imports System.Globalization
Imports System.Reflection
Imports System.Windows.Forms
Imports JalbeNia.Business
Imports JalbeNia.Business.DF_MiniOffice.CodiceFiscale

Public Class CodiceFiscaleTests

    Private ReadOnly Componente As New CodiceFiscale
    Private ReadOnly Messaggi As New List(Of String)

    Public Sub New()
        CultureInfo.CurrentCulture = New CultureInfo("it-IT")
        AddHandler Componente.Errors, Sub(d) Messaggi.Add(d)
    End Sub

    Private Shared Function Persona(Cognome As String, Nome As String, Sesso As CodiceFiscale.SessoType, Nascita As Date, Codice As String) As CodiceFiscale.DatiPersona
        Dim p As New CodiceFiscale.DatiPersona
        p.Cognome = Cognome : p.Nome = Nome : p.Sesso = Sesso : p.DataNascita = Nascita
        p.LuogoNascita.Codice = Codice
        Return p
    End Function

    <Fact>
    Public Sub CalcolaCodiceFiscale_GivesTheCodeAndTheDemoNotice()
        Assert.Equal("RSSMRA80A01H501U", Componente.CalcolaCodiceFiscale(Persona("Rossi", "Mario", CodiceFiscale.SessoType.Maschio, #1/1/1980#, "H501")))
        Assert.Equal({"Nella versione demo la data di nascita è modificata!"}, Messaggi)
    End Sub

    <Theory>
    <InlineData("R", "MARIO", "H501", 1980, "Il cognome deve essere lungo almeno due caratteri!")>
    <InlineData("ROSSI", "M", "H501", 1980, "Il nome deve essere lungo almeno due caratteri!")>
    <InlineData("ROSSI", "MARIO", " ", 1980, "Inserire il comune di nascita!")>
    <InlineData("ROSSI", "MARIO", "H501", 1889, "Anno non valido!")>
    Public Sub CalcolaCodiceFiscale_BadInputRaisesErrors(Cognome As String, Nome As String, Codice As String, Anno As Integer, Messaggio As String)
        Assert.Null(Componente.CalcolaCodiceFiscale(Persona(Cognome, Nome, CodiceFiscale.SessoType.Maschio, New Date(Anno, 1, 1), Codice)))
        Assert.Equal(Messaggio, Messaggi.Last())
    End Sub

    <Theory>
    <InlineData("FO", "LU", "M", 1990, 8, 15, "C351", "FOXLUX90M15C351N")>
    <InlineData("BIANCHI", "GIANFRANCA", "F", 1975, 5, 10, "A944", "BNCGFR75E50A944V")>
    <InlineData("ROSSI", "EVA", "F", 2001, 12, 31, "A271", "RSSVEA01T71A271Z")>
    Public Sub CalcolaCodiceFiscale_FollowsTheRules(Cognome As String, Nome As String, Sesso As String, Anno As Integer, Mese As Integer, Giorno As Integer, Codice As String, Atteso As String)
        Assert.Equal(Atteso, DF_CodiceFiscale_Funzioni.CalcolaCodiceFiscale_(Cognome, Nome, New Date(Anno, Mese, Giorno), Sesso, Codice))
    End Sub

    <Fact>
    Public Sub CalcolaDatiUtente_ReadsAWomanBack()
        Dim p As CodiceFiscale.DatiPersona = Componente.CalcolaDatiUtente("RSSMRA80C47H501T")
        Assert.Equal(CodiceFiscale.SessoType.Femmina, p.Sesso)
        Assert.Equal(#3/7/1980#, p.DataNascita)
        Assert.Equal({"ROMA", "RM", "H501"}, {p.LuogoNascita.Comune, p.LuogoNascita.Provincia, p.LuogoNascita.Codice})
        Assert.Equal(#12/31/2001#, Componente.CalcolaDatiUtente("RSSVEA01T71A271Z").DataNascita)
    End Sub

    <Fact>
    Public Sub CalcolaDatiUtente_WrongLengthRaisesErrors()
        Assert.Equal(Nothing, Componente.CalcolaDatiUtente("RSSMRA80C47"))
        Assert.Equal({"Lunghezza errata"}, Messaggi)
    End Sub

    <Fact>
    Public Sub Comuni_CodePrefixAndDemoHalf()
        Assert.Equal("A944", Componente.get_CodiceComune("Bologna", "bo"))
        Assert.Equal("CATANIA", Componente.IntelliSenseComuni("catan").Comune)
        Dim Elenco As CodiceFiscale.DettagliComune() = Componente.getComuni()
        Assert.Equal(7020, Elenco.Length)
        Assert.Equal("ABANO BAGNI", Elenco(0).Comune)
    End Sub

    <Theory>
    <InlineData("00743110157", True)>
    <InlineData("00743110158", False)>
    <InlineData("0074311015", False)>
    Public Sub VerificaPartitaIVA_ChecksTheLastDigit(PartitaIVA As String, Valida As Boolean)
        Assert.Equal(Valida, Componente.VerificaPartitaIVA(PartitaIVA))
    End Sub

    <Fact>
    Public Sub Dialog_FillsTheCodeFromTheTypedFields()
        Using f As New CodFisc_form
            f.txtCognome.Text = "ROSSI" : f.txtNome.Text = "MARIO" : f.TextSesso.Text = "M" : f.Text_Luogo.Text = "bologna"
            Handler(f, "Text_Luogo_LostFocus", EventArgs.Empty)
            f.Text_data_nascita_giorno.Text = "1" : f.Text_data_nascita_mese.Text = "1" : f.Text_data_nascita_anno.Text = "1980"
            Handler(f, "Text_data_nascita_anno_KeyUp", New KeyEventArgs(Keys.D0))
            Assert.Equal({"BO", "A944", "RSS MRA 80A01 A944I"}, {f.Text_Provincia.Text, f.Text_Codice.Text, f.txtCodiceFiscale.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheDialog_RaisesChiusuraLayout()
        Dim Chiusure As Integer
        AddHandler Componente.ChiusuraLayout, Sub() Chiusure += 1
        Componente.VisualizzaLayout()
        Application.OpenForms.OfType(Of CodFisc_form)().Last().Close()
        Assert.Equal(1, Chiusure)
        Componente.Event_SendLayoutClosing("CodiceFiscale")
        Assert.Equal(2, Chiusure)
    End Sub

    Private Shared Sub Handler(f As CodFisc_form, Nome As String, e As EventArgs)
        GetType(CodFisc_form).GetMethod(Nome, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, e})
    End Sub

End Class
