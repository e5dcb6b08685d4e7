''' <summary>
''' Tests the library's encryption helpers from buttons. Each handler builds a helper, round-trips
''' the fixed text "Hello" or three name/value pairs, and reports the outcome in a message box. The
''' Rijndael key and vector are form fields. They are set when the form is constructed and replaced
''' again on Load, and Button1 reads both for its encrypt and decrypt calls. Buttons 5 and 6 only
''' show and copy newly generated values.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Replaced in Form1_Load before any button can be clicked.
    ''' </summary>
    Dim SecretKey As String = JalbeNia.Business.Utilities.Security.Encryption.Rijndael.generate_NewSecretKey()
    Dim Vector As String = JalbeNia.Business.Utilities.Security.Encryption.Rijndael.generate_NewVector()
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mess As String = "Hello"
        Dim crypt As String = String.Empty
        Dim decrypt As String = String.Empty

        Dim rj As New JalbeNia.Business.Utilities.Security.Encryption.Rijndael
        ' Encryption and decryption both go through this one rj with the same key and vector, so a
        ' match proves the pair round-trips.
        rj.SecretKey = SecretKey 'inserisco la chiave
        rj.Vector = Vector       'inserisco il vettore

        'Cifro il messaggio
        crypt = rj.EncryptToString(mess)
        decrypt = rj.DecryptFromString(crypt)
        ' Equals is an ordinal, case-sensitive comparison against the original text.
        If decrypt.Equals(mess) Then
            MsgBox("Cifratura ok!" & vbNewLine & crypt)
        Else
            MsgBox("Cifratura errata", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim mess As String = "Hello"
        Dim crypt As String = String.Empty
        Dim decrypt As String = String.Empty

        ' Unlike Button1, no key or vector is assigned before encrypting.
        Dim hs As New JalbeNia.Business.Utilities.Security.Encryption.HexString
        'Cifro il messaggio
        crypt = hs.Encrypt(mess)
        decrypt = hs.Decrypt(crypt)
        If decrypt.Equals(mess) Then
            MsgBox("Cifratura ok!" & vbNewLine & crypt)
        Else
            MsgBox("Cifratura errata", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim cs As New JalbeNia.Business.Utilities.Security.Utility.CharSets
        ' Charset must be assigned before RandomPassword is read.
        cs.Charset = cs.Charset_All
        MsgBox(cs.RandomPassword)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SecretKey = JalbeNia.Business.Utilities.Security.Encryption.Rijndael.generate_NewSecretKey()
        Vector = JalbeNia.Business.Utilities.Security.Encryption.Rijndael.generate_NewVector()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Dim key As New ArrayList
            Dim values As New ArrayList
            key.Add("par1")
            values.Add("value1")

            key.Add("par2")
            values.Add("value2")

            key.Add("par3")
            values.Add("value3")

            'cifro la querystring 
            Dim qsEncrypt As New JalbeNia.Business.Utilities.Security.Encryption.QueryString
            ' key and values are parallel lists: index i pairs key(i) with values(i), so par3 at
            ' index 2 goes with value3.
            Dim str As String = qsEncrypt.Encrypt(key, values)

            'creo un nuovo oggetto QueryString per dimostrare la decifratura
            Dim qsDecrypt As New JalbeNia.Business.Utilities.Security.Encryption.QueryString
            'decifro tutte le chiavi e le mette nell'arraylist
            key.Clear()
            ' Emptied so the three-argument Decrypt refills both lists from str alone.
            values.Clear()
            qsDecrypt.Decrypt(str, key, values)

            'restituisce il valore della chiave par3
            MsgBox(qsDecrypt.Decrypt(str, "par3"))
        Catch ex As Exception
            ' Any exception thrown while encrypting or decoding is reported here instead of
            ' escaping the handler.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Not stored in Vector, so Button1 keeps using its current pair.
        Dim v As String = JalbeNia.Business.Utilities.Security.Encryption.Rijndael.generate_NewVector()
        MsgBox(v)
        Clipboard.SetText(v)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' This key is separate from SecretKey and Vector, so copying it does not change the pair
        ' Button1 uses.
        Dim v As String = JalbeNia.Business.Utilities.Security.Encryption.Rijndael.generate_NewSecretKey()
        MsgBox(v)
        Clipboard.SetText(v)

    End Sub
End Class
