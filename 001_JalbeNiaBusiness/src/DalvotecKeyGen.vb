Friend Module DalvotecKeyGen

    ''' <summary>
    ''' Codice inserito nella serial al posto della versione quando la versione non è specificata
    ''' </summary>
    Const DummyHexCode As String = "A0C9D5"

    ''' <summary>
    ''' Restituisce una serial finta, in formato adeguato. Deve essere utilizzata in fase di sviluppo, 
    ''' e sostituita con quella per la distribuzione.
    ''' </summary>
    Const LocalDummyCode As String = "XXXXX-XXXXX-XXXXX-XXXXX-XXXXXXXXXXXX-XXXX-XXX-XXXX"

    ''' <summary>
    ''' Genera la chiave da usare con il software
    ''' </summary>
    ''' <param name="Company">Nome azienda</param>
    ''' <param name="UserName">Nome utente</param>
    ''' <param name="SoftwareName">Nome software</param>
    ''' <param name="EncryptionPad">Tabella codici di crittatura</param>
    ''' <param name="SoftwareVersionAllowed">Versione del software con cui il codice licenza funziona e
    ''' non attiva la modalità demo</param>
    ''' <param name="GenerateDummyCode">Genera una serial finta. DA USARE DURANTE LO SVILUPPO E IL 
    ''' TEST DEL SOFTWARE. Alla fine, quando il software è pronto per la vendita, bisogna usare il codice 
    ''' vero.</param>
    Friend ReadOnly Property KeyCode(ByVal Company As String, ByVal UserName As String, ByVal SoftwareName As String, ByVal EncryptionPad As EncryptionPad, Optional ByVal SoftwareVersionAllowed As String = "", Optional ByVal GenerateDummyCode As Boolean = False) As String
        Get
            Try
                If GenerateDummyCode = True Then
                    Return LocalDummyCode
                End If

                SoftwareName = SoftwareName.ToUpper

                Dim assemblyinformation As String = assemblyInfo(Company, UserName, SoftwareName)
                Dim Crypt As String

                If assemblyinformation.Trim.Length = 0 Then Return Nothing

                If EncryptionPad.Key1 = 0 And EncryptionPad.Key2 = 0 And EncryptionPad.Key3 = 0 And EncryptionPad.Key4 = 0 Then
                    Return Nothing
                End If

                If assemblyinformation.Length > 600000 Then
                    assemblyinformation = Left(assemblyinformation, 600000)
                End If

                assemblyinformation = assemblyinformation.Trim.PadRight(2, "@"c)

                Dim WholeNbr As Int32 = 1

                If assemblyinformation.Length > 500 Then
                    WholeNbr = 5
                End If
                If assemblyinformation.Length > 1000 Then
                    WholeNbr = 10
                End If
                If assemblyinformation.Length > 2000 Then
                    WholeNbr = 480
                End If
                If assemblyinformation.Length > 4000 Then
                    WholeNbr = 750
                End If
                If assemblyinformation.Length > 8000 Then
                    WholeNbr = 1000
                End If
                If assemblyinformation.Length > 100000 Then
                    WholeNbr = 10000
                End If

                If EncryptionPad.Key1 > 20 Then EncryptionPad.Key1 = Reduce(EncryptionPad.Key1, 20)
                If EncryptionPad.Key2 > 40 Then EncryptionPad.Key2 = Reduce(EncryptionPad.Key2, 40)
                If EncryptionPad.Key3 > 60 Then EncryptionPad.Key3 = Reduce(EncryptionPad.Key3, 60)
                If EncryptionPad.Key4 > 80 Then EncryptionPad.Key4 = Reduce(EncryptionPad.Key4, 80)

                Dim PadsUsingElabor As New Pads
                PadsUsingElabor.v1 = get_ASC(assemblyinformation.Substring(0, 1))
                PadsUsingElabor.v2 = get_ASC(assemblyinformation.Substring(assemblyinformation.Length - 1, 1))
                PadsUsingElabor.v3 = get_ASC(assemblyinformation.Substring(0, CInt(Fix(assemblyinformation.Length / 2))))
                PadsUsingElabor.v4 = get_ASC(assemblyinformation.Substring(CInt(assemblyinformation.Length - (Fix(assemblyinformation.Length / 2)))))

                Crypt = Nothing
                Crypt = Hex(Fix(PadsUsingElabor.v1 * PadsUsingElabor.v3 / WholeNbr + ((PadsUsingElabor.v2 / WholeNbr) * PadsUsingElabor.v4 * EncryptionPad.Key1 * 2))).PadRight(5, "0"c).ToUpper
                PadsUsingElabor.p1 = Crypt.Substring(Crypt.Length - 5, 5)

                Crypt = Hex(Fix(PadsUsingElabor.v1 * PadsUsingElabor.v3 / WholeNbr + ((PadsUsingElabor.v2 / WholeNbr) * PadsUsingElabor.v4 * EncryptionPad.Key2 * 4))).PadRight(5, "3"c).ToUpper
                PadsUsingElabor.p2 = Crypt.Substring(0, 5)

                Crypt = Hex(Fix(PadsUsingElabor.v1 * PadsUsingElabor.v3 / WholeNbr + ((PadsUsingElabor.v2 / WholeNbr) * PadsUsingElabor.v4 * EncryptionPad.Key3 * 6))).PadRight(5, "8"c).ToUpper
                PadsUsingElabor.p3 = Crypt.Substring(Crypt.Length - 5, 5)

                Crypt = Hex(Fix(PadsUsingElabor.v1 * PadsUsingElabor.v3 / WholeNbr + ((PadsUsingElabor.v2 / WholeNbr) * PadsUsingElabor.v4 * EncryptionPad.Key4 * 8))).PadRight(5, "7"c).ToUpper
                PadsUsingElabor.p4 = Crypt.Substring(0, 5)

                Dim SerialCode As String = PadsUsingElabor.p1 & "-" & PadsUsingElabor.p2 & "-" & PadsUsingElabor.p3 & "-" & PadsUsingElabor.p4

                'Versioni e aggiornamenti
                If SoftwareVersionAllowed.Trim.Length > 0 Then
                    If SoftwareVersionAllowed.Contains(".") = False Then
                        SoftwareVersionAllowed = SoftwareVersionAllowed & ".x.x"
                    ElseIf Split(SoftwareVersionAllowed, ".").Length = 2 Then
                        SoftwareVersionAllowed = SoftwareVersionAllowed & ".x"
                    ElseIf Split(SoftwareVersionAllowed, ".").Length > 3 Then
                        'Non gestisce più di 3 revisioni
                    End If
                    SerialCode = SerialCode & "-" & get_Hex(SoftwareVersionAllowed)
                    SerialCode = SerialCode & "-" & get_Hash(SerialCode)
                Else
                    SerialCode = SerialCode & "-" & DummyHexCode
                End If

                'Codice di controllo
                SerialCode = SerialCode & "-" & get_Hash(get_Hex(SoftwareName.ToUpper))

                'Control
                SerialCode = SerialCode & "-" & get_Hash(SerialCode)

                Return SerialCode.Trim.ToUpper

            Catch errore As Exception
                Return errore.Message
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Dati di protezione: serial, azienda, utente e nome del software
    ''' </summary>
    Private Structure DalvotecProtection
        Dim Serial As String
        Dim Company As String
        Dim UserName As String
        Dim SoftwareName As String
    End Structure

    ''' <summary>
    ''' Crea un composto di informazioni, risultato di crittatura e relative informazioni
    ''' </summary>
    Private Structure Pads
        Dim v1 As Int32
        Dim v2 As Int32
        Dim v3 As Int32
        Dim v4 As Int32

        Dim p1 As String
        Dim p2 As String
        Dim p3 As String
        Dim p4 As String
    End Structure

    ''' <summary>
    ''' Restituisce in esadecimale un codice di controllo (checksum pesato) della stringa specificata
    ''' </summary>
    ''' <param name="Stringa">La stringa dalla quale ottenere il codice hash in formato esadecimale</param>
    ''' <returns>Il codice espresso in esadecimale, "0" in caso di errore. Non è da usarsi in crittografia, 
    ''' ma solo come validazione che una stringa non sia stata modificata.</returns>
    Private Function get_Hash(ByVal Stringa As String) As String
        On Error GoTo ERR_LBL

        Dim p As Int64
        Dim N As Int64
        Dim O As Int64

        For p = 1 To Len(Stringa)
            O += 1
            N = N + ((Asc(Mid(Stringa, p, 1)) * O) + 18) + O
        Next

        Return Hex(N)
ERR_LBL:
        Return Hex(0)
    End Function

    ''' <summary>
    ''' Restituisce in esadecimale i codici dei caratteri della stringa
    ''' </summary>
    ''' <param name="Stringa">stringa da esprimere in valore hex</param>
    ''' <remarks>Non effettua nessun controllo di sorta, e non aggiunge alcuno zero</remarks>
    Private Function get_Hex(ByVal Stringa As String) As String
        Try
            Dim Topo As String = String.Empty

            For p As Int32 = 1 To Len(Stringa)
                Topo = Topo & Hex(Asc(Mid(Stringa, p, 1)))
            Next

            Return Topo
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Restituisce in stringa normale la stringa specificata ad esadecimale
    ''' </summary>
    ''' <param name="HexStringa">Stringa da tradurre da esadecimale a normale</param>
    ''' <returns>Stringa decodificata o "" se c'è un errore</returns>
    Private Function get_StringHexed(ByVal HexStringa As String) As String
        Try
            Dim Topo As String = String.Empty

            For p As Int32 = 1 To Len(HexStringa) Step 2
                Topo &= Chr(Val("&H" & Mid(HexStringa, p, 2)))
            Next

            Return Topo
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Restituisce un numero inferiore a Max riducendone il valore con processi matematici riproducibili
    ''' </summary>
    ''' <param name="ToReduce">Valore da ridurre</param>
    ''' <param name="Max">Limite massimo di riduzione</param>
    Private Function Reduce(ByVal ToReduce As Int32, ByVal Max As Int32) As Int32
        Try
            Dim Rese As Int32 = ToReduce * 2

            While True
                Rese = CInt(Rese / 4)
                If Rese < Max Then
                    If Rese > 0 Then Return Fix(Rese) Else Return 10
                End If
            End While
        Catch ex As Exception
            Return 10
        End Try
    End Function

    ''' <summary>
    ''' Restituisce la somma dei codici ASCII di una stringa
    ''' </summary>
    ''' <param name="StringToConvert">Stringa da tradurre</param>
    ''' <remarks>Non utilizzare come tecnica di crittografia, ma come algoritmo matematico per la
    ''' validazione a checksum del codice specificato. Restituisce 0 in caso di errore.</remarks>
    Private Function get_ASC(ByVal StringToConvert As String) As Int32
        Try
            Dim Car As String
            Dim risultato As Int32

            For Each Car In StringToConvert
                risultato += Asc(Car)
            Next

            Return risultato
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Verifica che la serial messa in riscontrata corrisponda a quella generata per la stringa specificata
    ''' </summary>
    ''' <param name="CodeToVerify">Serial da verificare</param>
    ''' <param name="Company">Nome azienda</param>
    ''' <param name="UserName">Nome utente</param>
    ''' <param name="SoftwareName">Nome software</param>
    ''' <param name="EncryptionPad">Tabella codici di crittatura</param>
    ''' <param name="SoftwareVersionAllowed">Versione del software con cui il codice licenza funziona e
    ''' non attiva la modalità demo</param>
    ''' <returns>Vero o Falso come risultato della verifica del codice generato su dati specificati, e quello
    ''' già inserito</returns>
    Friend Function isCodeValid(ByVal CodeToVerify As String, ByVal Company As String, ByVal UserName As String, ByVal SoftwareName As String, ByVal EncryptionPad As EncryptionPad, Optional ByVal SoftwareVersionAllowed As String = "") As Boolean
        If KeyCode(Company, UserName, SoftwareName, EncryptionPad, SoftwareVersionAllowed) = CodeToVerify Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Restituisce la tabella da usare per criptare i dati
    ''' </summary>
    Private Function get_Pad() As EncryptionPad
        get_Pad.Key1 = 12
        get_Pad.Key2 = 19
        get_Pad.Key3 = 25
        get_Pad.Key4 = 29
    End Function

    ''' <summary>
    ''' Pad da utilizzare per il calcolo della crittatura della stringa
    ''' </summary>
    ''' <remarks>Contiene dei valori numerici fondamentali per produrre il codice di crittatura</remarks>
    Friend Structure EncryptionPad
        Dim Key1 As Int32
        Dim Key2 As Int32
        Dim Key3 As Int32
        Dim Key4 As Int32
    End Structure

    ''' <summary>
    ''' Restituisce le informazioni pubbliche connesse alla Serial
    ''' </summary>
    ''' <param name="Company">Nome azienda</param>
    ''' <param name="UserName">Nome utente</param>
    ''' <param name="SoftwareName">Nome software</param>
    ''' <returns>Utente, azienda e software separati da "/"</returns>
    Private Function assemblyInfo(ByVal Company As String, ByVal UserName As String, ByVal SoftwareName As String) As String
        Return UserName & "/" & Company & "/" & SoftwareName
    End Function

    ''' <summary>
    ''' Restituisce la versione dell'assembly
    ''' <param name="SmallVersion">Se vero, allora verrà restituito solo il numero di versione senza 
    ''' buildrevision</param>
    ''' </summary>
    ''' <returns>La versione, ad esempio 1.2.3.4, oppure 1.2.3 se SmallVersion è vero</returns>
    Friend Function version(Optional ByVal SmallVersion As Boolean = False)
        If SmallVersion = False Then
            Return Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        Else
            Return Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString.Split(".")(0) & "." & _
                   Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString.Split(".")(1) & "." & _
                   Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString.Split(".")(2)
        End If
    End Function

    ''' <summary>
    ''' Informazioni connesse al software
    ''' </summary>
    ''' <remarks>I dati vengono caricati tramite la funzione register</remarks>
    Private Structure SoftwareInfo
        Dim Serial As String
        Dim SoftwareName As String
        Dim CurrentVersion As String
    End Structure
    Private ThisSoftware As New SoftwareInfo

    ''' <summary>
    ''' Registra l'assembly con dei dati. Senza registrazione, l'assembly attiva la modalità demo.
    ''' </summary>
    ''' <param name="Serial">Stringa da impiegare come serial</param>
    ''' <returns>Vero se la serial è valida, falso se è attiva la modalità demo</returns>
    Friend Function register(ByVal Serial As String) As Boolean
        Return register(Serial, String.Empty)
    End Function
    ''' <summary>
    ''' Registra l'assembly con dei dati. Senza registrazione, l'assembly attiva la modalità demo.
    ''' </summary>
    ''' <param name="Serial">Stringa da impiegare come serial</param>
    ''' <param name="SoftwareName">Se non specificato, prende il nome dell'assembly. Comunque, se il nome
    ''' della serial è differente da quello dell'assembly, attiva la modalità demo</param>
    ''' <returns>Vero se la serial è valida, falso se è attiva la modalità demo</returns>
    Friend Function register(ByVal Serial As String, ByVal SoftwareName As String) As Boolean
        ThisSoftware.Serial = Serial
        If Not SoftwareName = String.Empty AndAlso Not SoftwareName.Trim.Length = 0 Then
            ThisSoftware.SoftwareName = SoftwareName.Trim
        Else
            ThisSoftware.SoftwareName = Reflection.Assembly.GetExecutingAssembly.GetName.Name.ToString
        End If
        ThisSoftware.CurrentVersion = version(True)

        Return Not ControlIsDemo()
    End Function

    ''' <summary>
    ''' Restituisce se la versione è demo
    ''' </summary>
    ''' <returns>Vero se la versione è demo o c'è un errore nel verificare</returns>
    ''' <remarks>La funzione di verifica in errore rende automaticamente demo il codice</remarks>
    Friend Function ControlIsDemo() As Boolean
        Return ThisControlIsDemo(ThisSoftware.Serial, ThisSoftware.SoftwareName, ThisSoftware.CurrentVersion)
    End Function

    ''' <summary>
    ''' Verifica se il codice è demo, a prova di pirateria informatica semplice
    ''' </summary>
    ''' <param name="SerialCode">Codice Serial</param>
    ''' <param name="SoftwareName">Nome software</param>
    ''' <param name="VersionToCheck">Versione da verificare</param>
    ''' <returns>True se non è impostato o c'è errore (Demo Mode) o False se è attivata la versione d'acquisto</returns>
    Private Function ThisControlIsDemo(ByVal SerialCode As String, ByVal SoftwareName As String, ByVal VersionToCheck As String) As Boolean
        Try
            ThisControlIsDemo = True

            'Controllo se la verifica della demo è possibile, in caso contrario, rende demo l'applicazione
            If VersionToCheck Is Nothing OrElse Trim(VersionToCheck) = "" Then VersionToCheck = "x.x.x"
            If SoftwareName Is Nothing OrElse Trim(SoftwareName) = "" Then
                ThisControlIsDemo = True : Exit Function
            Else
                SoftwareName = SoftwareName.ToUpper
            End If

            Dim Precise As String()
            Precise = Split(SerialCode, "-")
            'In questa versione la serial è composta da 8 parti
            If Precise.Length <> 8 Then ThisControlIsDemo = True : Exit Function

            'Codice di controllo complessivo
            If Not verifyHash(Precise(0) & "-" & Precise(1) & "-" & Precise(2) & "-" & Precise(3) & "-" & Precise(4) & "-" & Precise(5) & "-" & Precise(6), Precise(7)) Then ThisControlIsDemo = True : Exit Function

            'Codice di controllo della versione
            If Not verifyHash(Precise(0) & "-" & Precise(1) & "-" & Precise(2) & "-" & Precise(3) & "-" & Precise(4), Precise(5)) Then ThisControlIsDemo = True : Exit Function

            'Versione licenziata
            Dim HexadecimalString As String = get_StringHexed(CStr(Precise(4)))
            If HexadecimalString = "" Then ThisControlIsDemo = True : Exit Function


            If check_VersionIncompatibility(HexadecimalString, VersionToCheck) Then
                ThisControlIsDemo = True : Exit Function
            End If

            'Controllo nome programma
            ThisControlIsDemo = Not (get_Hash(get_Hex(SoftwareName)) = Precise(6))
        Catch errore As Exception
            Return True
        End Try
    End Function

    Private Function verifyHash(ByVal Value As String, ByVal HashToVeriify As String) As Boolean
        Return (get_Hash(Value) = HashToVeriify)
    End Function


    ''' <summary>
    ''' Verifica se la versione specificata è applicabile al codice serial
    ''' </summary>
    ''' <param name="LicensedVersion">Versione</param>
    ''' <param name="RunningVersion">Versione da verificare</param>
    ''' <returns>Vero se la versione da verificare non è coperta dalla licenza</returns>
    ''' <remarks>Una "x" nella versione licenziata accetta qualsiasi numero in quella posizione</remarks>
    Private Function check_VersionIncompatibility(ByVal LicensedVersion As String, ByVal RunningVersion As String) As Boolean
        On Error Resume Next
        Dim CheckVersion As Boolean = True

        LicensedVersion = LCase(LicensedVersion) : RunningVersion = LCase(RunningVersion)

        If Not (UBound(Split(LicensedVersion, ".")) = 2 And UBound(Split(RunningVersion, ".")) = 2) Then
            Return True
        End If

        Dim li() As String = Split(LicensedVersion, ".")
        Dim i1 As Int32, i2 As Int32, i3 As Int32,
                        u1 As Int32, u2 As Int32, u3 As Int32

        If li(0) = "x" Then i1 = 999 Else i1 = CInt(Int(li(0)))
        If UBound(li) >= 1 Then If li(1) = "x" Then i2 = 9999 Else i2 = CInt(Int(li(1))) Else i2 = 0
        If UBound(li) >= 2 Then If li(2) = "x" Then i3 = 9999 Else i3 = CInt(Int(li(2))) Else i3 = 0

        Dim ur() As String = Split(RunningVersion, ".")
        u1 = CInt(Int(ur(0))) : u2 = CInt(Int(ur(1))) : u3 = CInt(Int(ur(2)))

        'Verifica di versioni SUCCESSIVE
        If i1 < u1 Then CheckVersion = True
        If i1 > u1 Then CheckVersion = False

        If i1 = u1 Then
            If i2 < u2 Then CheckVersion = True
            If i2 > u2 Then CheckVersion = False
            'Verifica di versioni IN UP (>)
            If i2 = u2 Then
                If i3 >= u3 Then
                    CheckVersion = False
                Else
                    CheckVersion = True
                End If
            End If
        End If

        Return CheckVersion
    End Function

    ''' <summary>
    ''' Forza la modalità demo, restituendo True se il valore random (da 1 a 10) è maggiore di 7
    ''' </summary>
    ''' <returns>Vero o falso</returns>
    Friend ReadOnly Property forceDemo() As Boolean
        Get
            'Forza versione demo
            Try
                Dim numeroRandom As Int32 = 10
                Randomize()
                numeroRandom = CInt(Int(Rnd() * 10) + 1)

                If numeroRandom > 7 Then Return True

                Return False
            Catch ex As Exception
                Return True
            End Try
        End Get
    End Property
End Module
