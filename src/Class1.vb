Imports System.Security.Cryptography
Imports System.IO
Imports System.Text

Module AE_Secure

    ''' <summary>
    ''' Encrypts sData and writes it to sFile, replacing any existing file. The file holds the
    ''' 16-byte IV in plain form, followed by the ciphertext, and DecryptData depends on that
    ''' layout. For example, 20 UTF-8 bytes pad to 32 bytes of ciphertext, so the file is 48 bytes
    ''' long.
    ''' </summary>
    Sub EncryptData(ByVal sData As String, ByVal sPassword As String, ByVal sFile As String)
        Dim currentCryptoStream As CryptoStream
        Dim dataIn() As Byte
        Dim dataOut() As Byte
        Dim rijndaelInit() As Byte

        Dim encryptor As RijndaelManaged = New RijndaelManaged
        Dim hash As MD5CryptoServiceProvider = New MD5CryptoServiceProvider

        ' MD5 always yields 16 bytes, so any password becomes a 128-bit key. The same password
        ' always gives the same key.
        Dim key() As Byte = hash.ComputeHash(Encoding.UTF8.GetBytes(sPassword))

        hash.Clear()

        encryptor.Key = key
        ' A fresh random IV is made on each call, so encrypting the same text twice produces
        ' different files.
        encryptor.GenerateIV()

        rijndaelInit = encryptor.IV
        Dim encryptStream As New MemoryStream()
        encryptStream.Write(rijndaelInit, 0, rijndaelInit.Length)

        currentCryptoStream = New CryptoStream(encryptStream, encryptor.CreateEncryptor(), CryptoStreamMode.Write)

        dataIn = Encoding.UTF8.GetBytes(sData)
        currentCryptoStream.Write(dataIn, 0, dataIn.Length)
        ' FlushFinalBlock pads and emits the last block before ToArray reads the memory stream.
        ' Without it, the final block would be missing from the file.
        currentCryptoStream.FlushFinalBlock()

        dataOut = encryptStream.ToArray
        My.Computer.FileSystem.WriteAllBytes(sFile, dataOut, False)

        currentCryptoStream.Close()
        encryptor.Clear()
    End Sub


    ''' <summary>
    ''' Reverses EncryptData. It derives the same MD5 key, takes the IV from the first 16 bytes of
    ''' the file and decrypts the remaining bytes.
    ''' </summary>
    Function DecryptData(ByVal sPassword As String, ByVal sFile As String) As String
        Dim currentCryptoStream As CryptoStream
        Dim byteOut As Byte()
        Dim returnString As String
        Dim byteCount As Integer
        Dim fCipherData As Byte()
        Dim decryptor As RijndaelManaged = New RijndaelManaged()
        ' 16 bytes matches Rijndael's default 128-bit block, which is the IV length EncryptData
        ' writes.
        Dim ivlen As Integer = 16
        Dim hash As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim key() As Byte = hash.ComputeHash(Encoding.UTF8.GetBytes(sPassword))

        hash.Clear()

        fCipherData = My.Computer.FileSystem.ReadAllBytes(sFile)

        Dim decryptStream As MemoryStream = New MemoryStream(fCipherData)
        ' After this read the stream position is 16, so the CryptoStream starts reading at the
        ' ciphertext.
        Dim IV(15) As Byte : decryptStream.Read(IV, 0, ivlen)
        decryptor.IV = IV : decryptor.Key = key

        currentCryptoStream = New CryptoStream(decryptStream, decryptor.CreateDecryptor(), CryptoStreamMode.Read)

        ' ReDim takes an upper bound, so the buffer has length-16+1 elements; a 48-byte file gives
        ' 33. The string is cut at byteCount, so unused buffer bytes never reach it.
        ReDim byteOut(CInt(decryptStream.Length - ivlen))

        byteCount = currentCryptoStream.Read(byteOut, 0, byteOut.Length)

        returnString = Encoding.UTF8.GetString(byteOut, 0, byteCount)

        Return returnString
    End Function

    ''' <summary>
    ''' Writes the DataSet as XML, encrypted with a fixed IV and a key built from the text. The key
    ''' is padded with "x" to 16 characters or cut to 16, so "abc" becomes "abc" followed by
    ''' thirteen "x" characters. Characters after the sixteenth have no effect, and ASCII encoding
    ''' turns non-ASCII characters into "?".
    ''' </summary>
    Sub SetDataSet(ByVal fileName As String, ByVal ds As DataSet, ByVal key As String)
        Dim par As Rijndael = Rijndael.Create
        par.IV = Encoding.ASCII.GetBytes("qwert".PadRight(16, "x"c))
        par.Key = Encoding.ASCII.GetBytes(key.PadRight(16, "x"c).Substring(0, 16)) 'use user Pass word and make it 16 bytes (for 128 bit encryption)
        ' Zero padding fills the last block with zero bytes, so whatever reads this back must
        ' tolerate trailing zeros after the XML.
        par.Padding = PaddingMode.Zeros

        ' Deleting first keeps OpenOrCreate from leaving old bytes past the end of a shorter new
        ' file. File.Delete does not throw when the file is absent.
        IO.File.Delete(fileName)

        Using fs As New IO.FileStream(fileName, IO.FileMode.OpenOrCreate)
            Using cs As New CryptoStream(fs, par.CreateEncryptor, CryptoStreamMode.Write)

                ds.WriteXml(cs)

                cs.Flush()
                fs.Flush()

                cs.Close()
                fs.Close()
            End Using
        End Using
    End Sub


    ''' <summary>
    ''' Streams sSource through an AES encryptor into sTarget. The MD5 key serves as both key and
    ''' IV, so no IV is stored and DecryptFile can rebuild both from the password. Opening the files
    ''' happens outside the Try, so errors there reach the caller instead of returning False.
    ''' </summary>
    Function EncryptFile(ByVal sSource As String, ByVal sTarget As String, ByVal sPassword As String, Optional ByVal BufferSize As Long = 4096) As Boolean
        Dim fsSource As FileStream = New FileStream(sSource, FileMode.Open)
        Dim fsTarget As FileStream = New FileStream(sTarget, FileMode.Create)

        Try
            Dim hash As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
            Dim key() As Byte = hash.ComputeHash(Encoding.UTF8.GetBytes(sPassword))

            Dim aes As RijndaelManaged = New RijndaelManaged()
            Dim cs As CryptoStream = New CryptoStream(fsTarget, aes.CreateEncryptor(key, key), CryptoStreamMode.Write)

            ' New Byte(n) {} has n+1 elements.
            Dim buffer() As Byte = New Byte(CInt(BufferSize)) {}
            Dim sourceLength As Long = fsSource.Length
            Dim size As Long = 0
            Dim bytesRead As Long

            ' Whole chunks are copied while more than BufferSize bytes remain. With 10000 bytes
            ' and a 4096 buffer, two passes bring size to 8192 and the tail handles 1808. A source
            ' shorter than BufferSize skips the loop entirely.
            Do Until size >= sourceLength - BufferSize
                bytesRead = fsSource.Read(buffer, 0, CInt(BufferSize))
                cs.Write(buffer, 0, CInt(BufferSize))

                size += bytesRead
            Loop

            ' The tail buffer is sized to the remaining byte count, and only bytesRead bytes are
            ' written.
            ReDim buffer(CInt(sourceLength - size))

            bytesRead = fsSource.Read(buffer, 0, CInt(sourceLength - size))
            cs.Write(buffer, 0, CInt(bytesRead))

            fsSource.Close()
            ' Closing cs before fsTarget writes the final padded block into the target.
            cs.Close()
            fsTarget.Close()
        Catch
            ' On any failure after both files are open, the streams are closed and False is
            ' returned; a partially written target stays on disk.
            fsSource.Close()
            fsTarget.Close()

            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Mirrors EncryptFile with a decrypting stream in Read mode. The loop bounds come from the
    ''' encrypted file's length, while size adds up the decrypted bytes returned by cs.Read.
    ''' </summary>
    Function DecryptFile(ByVal sSource As String, ByVal sTarget As String, ByVal sPassword As String, Optional ByVal BufferSize As Long = 4096) As Boolean
        Dim fsSource As FileStream = New FileStream(sSource, FileMode.Open)
        Dim fsTarget As FileStream = New FileStream(sTarget, FileMode.Create)

        Try
            Dim hash As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
            Dim key() As Byte = hash.ComputeHash(Encoding.UTF8.GetBytes(sPassword))

            Dim aes As RijndaelManaged = New RijndaelManaged()
            Dim cs As CryptoStream = New CryptoStream(fsSource, aes.CreateDecryptor(key, key), CryptoStreamMode.Read)

            Dim buffer() As Byte = New Byte(CInt(BufferSize)) {}
            Dim sourceLength As Long = fsSource.Length
            Dim size As Long = 0
            Dim bytesRead As Long

            Do Until size >= sourceLength - BufferSize
                bytesRead = cs.Read(buffer, 0, CInt(BufferSize))
                fsTarget.Write(buffer, 0, CInt(BufferSize))

                size += bytesRead
            Loop

            ReDim buffer(CInt(sourceLength - size))

            bytesRead = cs.Read(buffer, 0, CInt(sourceLength - size))
            fsTarget.Write(buffer, 0, CInt(bytesRead))

            fsTarget.Close()
            cs.Close()
            fsSource.Close()
        Catch
            fsTarget.Close()
            fsSource.Close()

            Return False
        End Try

        Return True
    End Function

End Module


''' <summary>
''' Shared settings and user-interface texts, mostly German, used elsewhere in the program.
''' </summary>
Public Class Class1

    Public Const t_DEUTSCH As Integer = 0
    Public Const t_ENGLISH As Integer = 1
    ''' <summary>
    ''' Equals t_DEUTSCH, matching the German texts below.
    ''' </summary>
    Public Const t_language As Integer = 0

    'Projekt Info
    Public Shared t_version = "0.0.4"
    ''' <summary>
    ''' A bare file name, so it resolves against the current working directory.
    ''' </summary>
    Public Shared LogFile = "Project127_logfile.txt"

    Public Shared t_languageLabel = "DE "
    Public Shared t_Website = "http://www.project-site.example/project127-de.htm"

    Public Shared t_Benutzereingaben = "Benutzereingaben"
    Public Shared t_Datenmonitor = "Datenmonitor"

    Public Shared t_SQLWiegelisteTabelleStandard = "DATALOGHOST"
    Public Shared t_ButtonSave = "Speichern!!!"
    Public Shared t_Datengespeichert = "Daten gespeichert in: "
    Public Shared t_xlsspeichern = "Daten in XLS / CSV gespeichert"

    'generic
    Public Const t_FILE As String = "Datei"
    ''' <summary>
    ''' Default captions for the numbered fields DefF1 to DefF6.
    ''' </summary>
    Public Const t_DefF1 As String = "Auftrag"
    Public Const t_DefF2 As String = "Kunde"
    Public Const t_DefF3 As String = "Material No"
    Public Const t_DefF4 As String = "Charge"
    Public Const t_DefF5 As String = "Palette"
    Public Const t_DefF6 As String = "Gang"

    Public Const t_DefDT1 As String = "MHD"
    Public Const t_DefNUM3 As String = "Zeit"
    Public Const t_DefNUM4 As String = "Menge"

    Public Const t_Loeschen_Verweigert As String = "User falsch. Löschen verweigert!"
    Public Const t_KONFIGURATION_SPEICHERN_HD As String = "Konfiguration speichern"
    Public Const t_KONFIG_EXISTS_UEBERSCHREIBEN As String = "Configdatei bereis vorhanden. Überschreiben?"
    Public Const t_KONFIG_SCHREIBFEHLER As String = "Schreibfehler: Kann Konfigurationsdatei nicht schreiben"
    Public Const t_StartSQLMode As String = "Bitte zuerst SQL Mode starten!"
    Public Const t_SQLZieltabelle As String = "SQL Zieltabelle"
    Public Const t_BitteSetupneustarten As String = "Bitte nach Änderungen hier Setupwerte speichern & schliessen. Dann SETUP neu starten!"
    Public Const t_Nach_RX_Eingaben As String = "Werte stehen lassen nach SAVE"
    Public Const t_Leer_Wenn_Nicht_Benoetigt As String = "*) Felder leer lassen, wenn in SQL Datenbank nicht verwendet!"
    Public Const t_IdSpeichern As String = "ID speichern"
    Public Const t_Liste_gesichert As String = "Liste gesichert!"
    Public Const t_EintragMarkieren As String = "Bitte gewünschten Eintrag markieren!"
    ''' <summary>
    ''' vbCrLf splits the prompt into two lines.
    ''' </summary>
    Public Const t_Wollen_Sie_Satz_loeschen As String = "Ausgewählte Datensätze dauerhaft entfernen?" & vbCrLf & "Achtung: der Vorgang kann nicht rückgängig gemacht werden!"
    Public Const t_DATEINAME_LISTEN As String = "Dateiname für Listen:"
    Public Const t_Conf_Schreibfehler As String = "Schreibfehler: Kann CONF Datei nicht schreiben!"

End Class


''' <summary>
''' License handling. The license is stored encrypted at Form1.FileSerialNo, and decrypting it
''' yields a value line and a machine-name line that are then checked.
''' </summary>
Public Class ClassLicense20

    'Informationen zur Lizenz:
    Public Lic_Value As String
    Public Lic_PC As String
    ''' <summary>
    ''' Used as the password for both EncryptFile and DecryptFile, so a license file opens only with
    ''' the same value it was written with.
    ''' </summary>
    Private UserSuperKey As String = "YOUR_LICENSE_FILE_KEY"
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Checks run in order: the file exists, ReadLicense fills Lic_Value and Lic_PC, the value
    ''' format is valid, and the stored machine name equals this machine's. The first failure
    ''' returns False.
    ''' </summary>
    Public Function CheckLicenseFile() As Boolean
        If Not System.IO.File.Exists(Form1.FileSerialNo) Then
            Return False
        End If

        If Not ReadLicense() Then Return False
        If Not CheckLicenseValue(Lic_Value) Then Return False

        If Not Lic_PC = Environment.MachineName Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Needs four dash-separated groups, and the first group must be four characters whose first
    ''' two equal Form1.FileSerialNoDigits. The digit sum of group two must be nonzero and divisible
    ''' by 7, and must equal characters 3 and 4 of group three read as hex. For example, "1616" sums
    ''' to 14 and "AB0E" holds 0E, which is 14. Group four is not checked, and any exception, such
    ''' as a short group or non-hex text, returns False.
    ''' </summary>
    Public Function CheckLicenseValue(ByVal myValue As String) As Boolean
        Try
            Dim sel As String
            Dim Quer As Integer
            Dim Quer2 As Integer
            Dim sub_value() As String = myValue.Split("-"c)

            If Not sub_value.Length = 4 Then
                Return False
            End If

            If Not sub_value(0).Length = 4 Then
                Return False
            End If

            sel = sub_value(0).Substring(0, 2)
            If Not sel = Form1.FileSerialNoDigits Then
                Return False
            End If

            Quer = Quersumme(sub_value(1))

            If Quer = 0 Then
                Return False
            End If

            If (Quer Mod 7) <> 0 Then
                Return False
            End If

            Quer2 = System.Convert.ToInt32((sub_value(2).Substring(2, 2)), 16)
            If Not Quer = Quer2 Then
                Return False
            End If
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the value and this machine's name to a temporary file. That file is encrypted to
    ''' Form1.FileSerialNo with UserSuperKey and the plain copy is then deleted.
    ''' </summary>
    Public Function WriteLicense(ByVal myData As String) As Boolean
        Dim strPath As String = Path.GetTempPath & "\temp.lic"
        Dim LicData(2) As String
        LicData(0) = myData
        LicData(1) = Environment.MachineName.ToString

        IO.File.WriteAllLines(strPath, (LicData))

        Dim strEncFile As String = Form1.FileSerialNo

        Dim resOK As Boolean
        resOK = AE_Secure.EncryptFile(strPath, strEncFile, UserSuperKey, 4096)

        Try
            IO.File.Delete(strPath)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Decrypts the license into the same temporary path and reads its first two lines. A file with
    ''' fewer lines throws inside the Try and returns False.
    ''' </summary>
    Public Function ReadLicense() As Boolean
        Dim strEncFile As String = Form1.FileSerialNo
        Dim strPath As String = Path.GetTempPath & "\temp.lic"

        If Not System.IO.File.Exists(strEncFile) Then
            Return False
        End If

        'DeCrypt File
        Dim resOK As Boolean
        resOK = AE_Secure.DecryptFile(strEncFile, strPath, UserSuperKey, 4096)

        If resOK = False Then
            Try
                MsgBox("Error while unpacking encrypted user file!")
                IO.File.Delete(strPath)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Return False
        End If


        'Logik Lesen
        Dim lines() As String
        Try
            lines = IO.File.ReadAllLines(strPath)
            Lic_Value = lines(0)
            Lic_PC = lines(1)

        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Adds up the digits of the string, and characters CDbl cannot convert are skipped by the
    ''' empty Catch. For example, "12A4" gives 7.
    ''' </summary>
    Private Function Quersumme(ByVal Zahl As String) As Integer
        Dim intQ As Integer = 0
        For Each chValue As Char In Zahl.ToCharArray()
            Try
                intQ += CDbl(chValue.ToString)
            Catch ex As Exception
            End Try
        Next
        Return intQ
    End Function

    ''' <summary>
    ''' Base64 conversion in both directions.
    ''' </summary>
    Public Function StringToByteArray(ByRef str As String) As [Byte]()
        Return System.Convert.FromBase64String(str)
    End Function

    Public Function ByteArrayToString(ByRef Barr As [Byte]()) As String
        Return System.Convert.ToBase64String(Barr)
    End Function

    Public Function TextStringToByteArray(ByRef str As String) As [Byte]()
        ' Encoding.Default depends on the machine's settings, so text converted here may differ
        ' from one machine to another.
        Dim enc As System.Text.Encoding = System.Text.Encoding.Default
        Return enc.GetBytes(str)
    End Function

    Public Function ByteArrayToTextString(ByRef Barr As [Byte]()) As String
        Dim enc As System.Text.Encoding = System.Text.Encoding.Default
        Return enc.GetString(Barr)
    End Function

End Class
