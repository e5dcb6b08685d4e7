Imports System.Text

Namespace JalbeNia.Business.Utilities.Security.Encryption
''' <summary>
''' Classe destinata al criptaggio e decriptaggio dei dati
''' da mettere in un QueryString
''' </summary>
Public Class QueryString

    '- Definizione delle costanti predefinite
    Const DEFAULT_KEY As String = "<DEFAULT_SECRET_KEY_PLACEHOLDER>"
    Const DEFAULT_VECTOR As String = "<DEFAULT_INIT_VECTOR_PLACEHOLDER>"
    Const DELIMITER As String = "/"
    '- Nome predefinito del parametro in cui è contenuto il QString crittografato
    Const DEFAULT_PARAMETER As String = "x"

    Private _Algorithm As Alghoritm = Alghoritm.RC2
    Private _SecretKey As String = DEFAULT_KEY
    Private _Vector As String = DEFAULT_VECTOR


    ''' <summary>
    ''' Metodo privato che consente di ottenere il criptaggio di un 
    ''' valore passato in input in base all'algoritmo già impostato.
    ''' </summary>
    ''' <param name="PlainText">Testo in chiaro</param>
    ''' <param name="Alghoritm">Algoritmo da usare</param>
    ''' <param name="Key">Chiave di criptazione</param>
    Private Function Encrypt(ByVal PlainText As String, _
                             ByVal Alghoritm As Alghoritm, _
                             ByVal Key As String) _
                             As String
        Dim EncryptedValue As String = String.Empty
        Try
            '- Verifica quale algoritmo è indicato e ritorna il risultato
            ' del metodo di criptaggio corrispondente
            Select Case Alghoritm
                '   Criptaggio effettuato con l'algoritmo Rijndael
                Case JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.Rijndael
                    Dim Encrypter As New Rijndael
                    Dim Converter As New Hex
                    Encrypter.SecretKey = Key
                    Encrypter.Vector = Vector
                    EncryptedValue = Converter.Encrypt(Encrypter.Encrypt(PlainText))

                    '   Criptaggio effettuato con l'algoritmo RC2
                Case JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.RC2
                    Dim Encrypter As New RC2
                    Dim Converter As New Hex
                    Encrypter.SecretKey = Key
                    Encrypter.Vector = Vector
                    EncryptedValue = Converter.Encrypt(Encrypter.Encrypt(PlainText))

                    '   Codifica effettuata in formato esadecimale
                Case JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.HexString, _
                     JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.Hex
                    Dim Encrypter As New HexString
                    EncryptedValue = Encrypter.Encrypt(PlainText)

            End Select
        Catch ex As Exception
            '- Eleva a un livello superiore l'eccezione raggiunta
            Throw ex
        End Try
        Return EncryptedValue
    End Function

    ''' <summary>
    ''' Metodo privato che consente la decriptazione di un valore
    ''' criptato in base all'algoritmo impostato
    ''' </summary>
    ''' <param name="CryptedText">Testo da decriptare</param>
    ''' <param name="Alghoritm">Algoritmo da usare</param>
    ''' <param name="Key">Chiave di decriptazione</param>
    Private Function Decrypt(ByVal CryptedText As String, _
                             ByVal Alghoritm As Alghoritm, _
                             ByVal Key As String) As String
        Dim DecryptedText As String = String.Empty
        Try
            '- Verifica quale algoritmo è indicato e ritorna il risultato
            ' del metodo di decriptaggio corrispondente
            Select Case Alghoritm
                '   Decriptaggio effettuato con l'algoritmo Rijndael
                Case JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.Rijndael
                    Dim Decrypter As New Rijndael
                    Dim Converter As New Hex
                    Decrypter.SecretKey = Key
                    Decrypter.Vector = Vector
                    DecryptedText = Decrypter.Decrypt(Converter.Decrypt(CryptedText))

                    '   Decriptaggio effettuato con l'algoritmo RC2
                Case JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.RC2
                    Dim Decrypter As New RC2
                    Dim Converter As New Hex
                    Decrypter.SecretKey = Key
                    Decrypter.Vector = Vector
                    DecryptedText = Decrypter.Decrypt(Converter.Decrypt(CryptedText))

                    '   Decodifica dal formato esadecimale
                Case JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.HexString, _
                     JalbeNia.Business.Utilities.Security.Encryption.Alghoritm.Hex
                    Dim Decrypter As New HexString
                    DecryptedText = Decrypter.Decrypt(CryptedText)

            End Select
        Catch ex As Exception
            '- Eleva a un livello superiore l'eccezione raggiunta
            Throw ex
        End Try
        Return DecryptedText
    End Function

    ''' <summary>
    ''' Algoritmo di decriptaggio da usare
    ''' </summary>
    Public Property Algorithm() As Alghoritm
        Get
            Return _Algorithm
        End Get
        Set(ByVal Value As Alghoritm)
            _Algorithm = Value
        End Set
    End Property

    ''' <summary>
    ''' Chiave di cripatggio che verrà usata
    ''' </summary>
    Public Property SecretKey() As String
        Get
            Return _SecretKey
        End Get
        Set(ByVal Value As String)
            _SecretKey = Value
        End Set
    End Property

    ''' <summary>
    ''' Vettore di criptaggio memorizzato dall'oggetto
    ''' </summary>
    Public Property Vector() As String
        Get
            Return _Vector
        End Get
        Set(ByVal Value As String)
            _Vector = Value
        End Set
    End Property


    Private _ParameterName As String = DEFAULT_PARAMETER
    ''' <summary>
    ''' Ottiene o imposta il nome del paramentro
    ''' in cui verrà inserito il valore del QueryString
    ''' </summary>
    ''' <value>Il nome predefinito è "x"</value>
    ''' <returns>Il nome del parametro</returns>
    ''' <remarks>Se non viene specificato il carattere di uguaglianza (=),
    ''' esso verrà aggiunto in automatico al caricamento della variabile</remarks>
    Public Property ParameterName() As String
        Get
            Return _ParameterName & "="
        End Get
        Set(ByVal Value As String)
            _ParameterName = Value.Replace("=", String.Empty)
        End Set
    End Property


    Private _Shrink As Boolean = False
    ''' <summary>
    ''' Ottiene o imposta se la stringa criptata viene restituita
    ''' senza l'ulteriore codifica esadecimale complessiva
    ''' </summary>
    ''' <value>Imposta se la codifica esadecimale complessiva va omessa, predefinito false</value>
    ''' <returns>True se la codifica esadecimale complessiva viene omessa</returns>
    Public Property Shrink() As Boolean
        Get
            Return _Shrink
        End Get
        Set(ByVal Value As Boolean)
            _Shrink = Value
        End Set
    End Property

    ''' <summary>
    ''' Ritorna la stringa criptata contenente tutti i 
    ''' parametri specificati attenendosi alle regole di
    ''' elaborazione specificate
    ''' </summary>
    ''' <param name="Parameters">ArrayList contenente i nomi dei parametri</param>
    ''' <param name="Values">ArrayList contenente i valori associati</param>
    ''' <returns>Ritorna il parametro contenente i valori criptati</returns>
    Public Function Encrypt(ByVal Parameters As ArrayList, _
                            ByVal Values As ArrayList) As String
        Dim CryptedString As String = String.Empty
        Dim StrBuilder As StringBuilder
        Dim Index As Integer
        Try
            If Parameters.Count > 0 Then
                '- Verifica che ci sia corrispondenza tra i valori dei parametri
                ' richiesti, qualora non ci fosse provvede a restituire una
                ' stringa vuota.
                If Values.Count > 0 Then
                    If Parameters.Count = Values.Count Then
                        StrBuilder = New StringBuilder
                        '- Cicla i parametri
                        For Index = 0 To Parameters.Count - 1
                            If Index > 0 Then StrBuilder.Append(DELIMITER)
                            '- Effettua la traduzione del parametro e del valore associato
                            StrBuilder.Append(Encrypt(Parameters(Index), Algorithm, SecretKey))
                            StrBuilder.Append("=")
                            StrBuilder.Append(Encrypt(Values(Index), Algorithm, SecretKey))
                        Next
                        '- Se non è richiesta la riduzione, codifica l'intera stringa
                        ' altrimenti provvede a restituire direttamente i valori criptati
                        If Shrink = False Then
                            CryptedString = ParameterName & Encrypt(StrBuilder.ToString, _
                                                                    Alghoritm.HexString, String.Empty)
                        Else
                            CryptedString = ParameterName & StrBuilder.ToString
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
        Return CryptedString
    End Function

    ''' <summary>
    ''' Ritorna il QueryString contenente al suo interno un solo valore
    ''' crittografato affiancato dalla parametro nella sua forma criptata.
    ''' </summary>
    ''' <param name="par1">Parametro da criptare</param>
    ''' <param name="val1">Valore del parametro da criptare</param>
    ''' <returns>Il QueryString contenente i parametri criptati</returns>
    Public Function Encrypt(ByVal par1 As String, _
                            ByVal val1 As String) As String
        Dim CryptedString As String
        Dim Parameters As ArrayList
        Dim Values As ArrayList
        Try
            Parameters = New ArrayList
            Values = New ArrayList
            Parameters.Add(par1)
            Values.Add(val1)
            CryptedString = Encrypt(Parameters, Values)
        Catch ex As Exception
            Throw ex
        End Try
        Return CryptedString
    End Function

    ''' <summary>
    ''' Ritorna il QueryString contenente al suo interno due valori
    ''' crittografati affiancati dai parametri nella loro forma criptata.
    ''' </summary>
    ''' <param name="par1">Parametro primo da criptare</param>
    ''' <param name="val1">Valore del primo parametro da criptare</param>
    ''' <param name="par2">Parametro secondo da criptare</param>
    ''' <param name="val2">Valore del secondo parametro da criptare</param>
    ''' <returns>Il QueryString contenente i parametri criptati</returns>
    Public Function Encrypt(ByVal par1 As String, _
                            ByVal val1 As String, _
                            ByVal par2 As String, _
                            ByVal val2 As String) As String
        Dim CryptedString As String
        Dim Parameters As ArrayList
        Dim Values As ArrayList
        Try
            Parameters = New ArrayList
            Values = New ArrayList
            Parameters.Add(par1)
            Values.Add(val1)
            Parameters.Add(par2)
            Values.Add(val2)
            CryptedString = Encrypt(Parameters, Values)
        Catch ex As Exception
            Throw ex
        End Try
        Return CryptedString
    End Function

    ''' <summary>
    ''' Ritorna il QueryString contenente al suo interno tre valori
    ''' crittografati affiancati dai parametri nella loro forma criptata.
    ''' </summary>
    ''' <param name="par1">Parametro primo da criptare</param>
    ''' <param name="val1">Valore del primo parametro da criptare</param>
    ''' <param name="par2">Parametro secondo da criptare</param>
    ''' <param name="val2">Valore del secondo parametro da criptare</param>
    ''' <param name="par3">Parametro terzo da criptare</param>
    ''' <param name="val3">Valore del terzo parametro da criptare</param>
    ''' <returns>Il QueryString contenente i parametri criptati</returns>
    Public Function Encrypt(ByVal par1 As String, _
                            ByVal val1 As String, _
                            ByVal par2 As String, _
                            ByVal val2 As String, _
                            ByVal par3 As String, _
                            ByVal val3 As String) As String
        Dim CryptedString As String
        Dim Parameters As ArrayList
        Dim Values As ArrayList
        Try
            Parameters = New ArrayList
            Values = New ArrayList
            Parameters.Add(par1)
            Values.Add(val1)
            Parameters.Add(par2)
            Values.Add(val2)
            Parameters.Add(par3)
            Values.Add(val3)
            CryptedString = Encrypt(Parameters, Values)
        Catch ex As Exception
            Throw ex
        End Try
        Return CryptedString
    End Function

    ''' <summary>
    ''' Decripta il valore inviato al metodo utilizzando
    ''' tutte le proprietà già impostate
    ''' </summary>
    ''' <param name="value">Stringa da decriptare</param>
    ''' <param name="Parameters">ArrayList contenente tutti i nomi dei parametri 
    ''' letti dalla stringa</param>
    ''' <param name="Values">ArrayList contenente tutti i valori associati ai parametri</param>
    Public Sub Decrypt(ByVal value As String, _
                        ByRef Parameters As ArrayList, _
                        ByRef Values As ArrayList)
        Dim Parameter As String
        Dim ParameterValue As String()
        Dim ItemValue As String
        Try
            '- Legge il valore del parametro da processare
            Parameter = value.Replace(ParameterName, String.Empty)
            '- Se non è richiesta la riduzione, decodifica l'intera stringa
            If Shrink = False Then Parameter = Decrypt(Parameter, Alghoritm.HexString, String.Empty)
            ParameterValue = Parameter.Split(DELIMITER)
            '- Provvede a ciclare nei due parametri per estrarre i valori e li
            ' aggiunge ai vari array list
            For Each ItemValue In ParameterValue
                '- Estrae il nome e il valore dall'elemento
                Parameters.Add(Decrypt(ItemValue.Split("=")(0), Algorithm, SecretKey))
                Values.Add(Decrypt(ItemValue.Split("=")(1), Algorithm, SecretKey))
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Legge il valore associato al parametro impostato
    ''' dall'oggetto corrente
    ''' </summary>
    ''' <param name="value">Stringa da decriptare e ricercare il 
    ''' valore del parametro richiesto</param>
    ''' <param name="ParameterName">Nome del parametro da ricercare
    ''' </param>
    ''' <returns>Il valore associato al parametro </returns>
    Public Function Decrypt(ByVal value As String, _
                             ByVal ParameterName As String) As String
        Dim Parameters As ArrayList
        Dim Values As ArrayList
        Dim Result As String = String.Empty
        Dim Index As Integer
        Try
            '- Esegue una decriptazione generale del valore
            Parameters = New ArrayList
            Values = New ArrayList
            Decrypt(value, Parameters, Values)
            '- Verifica la presenza del parametro richiesto e
            ' nel caso in cui sia presente provvede a restituire
            ' in modo corretto il parametro richiesto.
            For Index = 0 To Parameters.Count - 1
                '- Ricerca del parametro
                If Parameters(Index).Trim.ToLower = ParameterName.Trim.ToLower Then
                    '- Ha trovato il parametro restituisce il valore associato
                    Result = Values(Index)
                    Exit For
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
        '- Restituisce il parametro
        Return Result
    End Function

End Class
End Namespace
