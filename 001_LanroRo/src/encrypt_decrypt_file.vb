' Encrypts and decrypts the XML data files in the configured database folder, rewriting each file
' in place. write_file_close turns each file's bytes into Base64 text, encrypts that text with
' Triple DES under a key taken from the MD5 hash of a passphrase, and stores the Base64 of the
' ciphertext. read_file_load reverses the same steps. Both loops skip paths containing items.xml,
' the product-name XML or System.Net.Http. repComma and xml_version parse and rewrite the files,
' so they need the plaintext state that read_file_load leaves behind.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml


Module encrypt_decrypt_file
    ''' <summary>
    ''' Both the encrypt and decrypt paths share this one provider, so Key and Mode are set again
    ''' before every transform.
    ''' </summary>
    Private DES As New TripleDESCryptoServiceProvider
    Private MD5 As New MD5CryptoServiceProvider
    Private path As String = Application.StartupPath & "temp"

    'Create the MD5 Hash of the Input Key string to be used to encrypt or decrypt the input data
    Public Function MD5Hash(ByVal value As String) As Byte()
        ' MD5 always gives 16 bytes, which is a valid two-part Triple DES key length.
        Return MD5.ComputeHash(ASCIIEncoding.Default.GetBytes(value))
    End Function
    Public Function encrypt_form_close(ByVal stringToEncrypt As String, ByVal key As String) As String
        If stringToEncrypt.Contains("items.xml") = False Then
            Dim fs As New FileStream(stringToEncrypt, FileMode.Open)
            ' The upper bound is Length - 1, so the array holds exactly Length bytes. An empty
            ' file gives a zero-length array.
            Dim bytearraydatabase(fs.Length - 1) As Byte
            fs.Read(bytearraydatabase, 0, fs.Length)
            fs.Close()
            ' The data is wrapped twice. For example, 3 file bytes become 4 Base64 characters,
            ' PKCS7 padding brings them to one 8-byte block, and that block becomes 12 Base64
            ' characters in the file.
            Dim resultRETURN As String = Convert.ToBase64String(bytearraydatabase)
            DES.Key = MD5Hash(key)
            DES.Mode = CipherMode.ECB
            Dim Buffer As Byte() = ASCIIEncoding.Default.GetBytes(resultRETURN)
            Dim result As String = Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))

            Return result
        Else
            Dim fs5 As New FileStream(stringToEncrypt, FileMode.Open)
            Dim bytearraydatabase5(fs5.Length - 1) As Byte
            fs5.Read(bytearraydatabase5, 0, fs5.Length)
            fs5.Close()
            Dim resultRETURN5 As String = Convert.ToBase64String(bytearraydatabase5)

            Return resultRETURN5

        End If
    End Function
    Public Sub repComma()
        Dim doc As New XmlDocument()
        ' doc.Load comes first, so a file that is not well-formed XML throws before its text is
        ' rewritten.
        For Each file As String In IO.Directory.GetFiles(My.Settings.db_path & "\", "*.xml")
            If Not file.Contains("\items.xml") And Not file.Contains("System.Net.Http") And Not file.Contains(Application.ProductName & ".xml") Then
                doc.Load(file)
                Dim lines As String = IO.File.ReadAllText(file, System.Text.Encoding.Default)

                If lines.Contains(",") Then
                    ' This replaces every comma in the whole file, markup and values alike.
                    ' WriteLine then adds a trailing newline.
                    lines = lines.Replace(",", "_")
                End If

                Using writer As IO.StreamWriter = New IO.StreamWriter(file)
                    writer.WriteLine(lines)
                End Using
            Else

            End If

        Next
    End Sub
    ''' <summary>
    ''' Undoes encrypt_form_close in reverse order, and the result is read as UTF-8. The file must
    ''' therefore hold UTF-8 text to come back unchanged.
    ''' </summary>
    Public Function decrypt_form_load(ByVal encryptedString As String, ByVal key As String) As String
        If encryptedString.Contains("items.xml") = False Then
            Dim lines As String = IO.File.ReadAllText(encryptedString)
            'Create the Buffer and decrypt it
            DES.Key = MD5Hash(key)
            DES.Mode = CipherMode.ECB
            Dim Buffer As Byte() = Convert.FromBase64String(lines)
            ' A different key or a damaged file makes the padding check fail and throw.
            ' read_file_load catches that exception.
            Dim strDecrypted As String = ASCIIEncoding.Default.GetString(DES.CreateDecryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
            'convert back into the original filecontent
            Dim myByteArray() As Byte = Convert.FromBase64String(strDecrypted)
            Dim myString As String = ASCIIEncoding.UTF8.GetString(myByteArray)

            Return myString
        Else
            Dim lines As String = IO.File.ReadAllText(encryptedString)
            Dim myByteArray() As Byte = Convert.FromBase64String(lines)
            Dim myString As String = ASCIIEncoding.UTF8.GetString(myByteArray)

            Return myString
        End If
    End Function
    Public Sub xml_version()
        Dim doc As New XmlDocument()
        For Each file As String In IO.Directory.GetFiles(My.Settings.db_path & "\", "*.xml")
            If Not file.Contains(Application.ProductName & ".xml") And Not file.Contains("\items.xml") And Not file.Contains("System.Net.Http") Then
                doc.Load(file)
                Dim lines As String = IO.File.ReadAllText(file, System.Text.Encoding.Default)

                Using writer As IO.StreamWriter = New IO.StreamWriter(file)
                    writer.WriteLine(lines)

                End Using
                Dim xmlverscan As XmlNode
                ' The union matches a Db_Version element at the root, or one directly under the
                ' root element.
                xmlverscan = doc.SelectSingleNode("/Db_Version | /*/Db_Version")
                If xmlverscan IsNot Nothing Then
                Else
                    ' The element is added and the file saved only when no Db_Version element is
                    ' found. Calling this again therefore changes nothing.
                    Dim newElem As XmlElement = doc.CreateElement("Db_Version", Nothing)
                    newElem.InnerText = Application.ProductVersion
                    doc.DocumentElement.AppendChild(newElem)
                    doc.Save(file)
                End If
            Else
            End If
        Next
    End Sub
    Public Sub read_file_load()
        Dim filename = IO.Directory.GetFiles(My.Settings.db_path & "\", "*.xml")
        ' Decrypts each eligible file in place. It must follow exactly one write_file_close,
        ' because running it on plaintext fails in FromBase64String.
        For i As Integer = 0 To UBound(filename) Step 1
            If filename(i).Contains(Application.ProductName & ".xml") Or filename(i).Contains("\items.xml") Or filename(i).Contains("System.Net.Http") Then
            Else
                Try
                    Dim index As Integer = filename(i).LastIndexOf("\")
                    Dim filenameP As String = filename(i).Substring(index)
                    Dim encryptedFile As String = filenameP.Trim("\")
                    Dim content As String = decrypt_form_load(filename(i), "ENCRYPTION_KEY_PLACEHOLDER")
                    ' The file is emptied only after decryption succeeds. A failed file therefore
                    ' keeps its encrypted content.
                    System.IO.File.WriteAllText(filename(i), "")
                    Using secondWriter As IO.StreamWriter = New IO.StreamWriter(filename(i))
                        secondWriter.Write(content)
                    End Using

                Catch ex As Exception
                    ' Each failing file shows its own message, and the loop goes on to the next
                    ' file.
                    MsgBox("files not encrpted properly")
                End Try
            End If
        Next
    End Sub

    Public Sub write_file_close()
        Dim filename = IO.Directory.GetFiles(My.Settings.db_path & "\", "*.xml")
        ' Encrypts each eligible file in place. Running this twice without a read_file_load in
        ' between encrypts twice, and one read then leaves the files still encrypted.
        For i As Integer = 0 To UBound(filename) Step 1
            If filename(i).Contains(Application.ProductName & ".xml") Or filename(i).Contains("\items.xml") Or filename(i).Contains("System.Net.Http") Then
            Else
                Try
                    Dim index As Integer = filename(i).LastIndexOf("\")
                    Dim filenameQ As String = filename(i).Substring(index)
                    Dim decryptedFile As String = filenameQ.Trim("\")
                    Dim content As String = encrypt_form_close(filename(i), "ENCRYPTION_KEY_PLACEHOLDER")
                    System.IO.File.WriteAllText(filename(i), "")
                    Using secondWriter As System.IO.StreamWriter = New System.IO.StreamWriter(filename(i))
                        secondWriter.Write(content)
                    End Using
                Catch ex As Exception
                    ' An unreadable or locked file raises this message. The loop then continues
                    ' with the remaining files.
                    MsgBox("files not decrypted")
                End Try
            End If
        Next
    End Sub
End Module
