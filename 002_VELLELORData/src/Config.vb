''' <summary>
''' Appends one line of text to a log file, creating its folder and file on first use. The write
''' goes first to a DDPS folder at the root of C:, and if any step there throws, the same
''' append-or-create runs under the user's Documents and Settings My Documents folder instead.
''' </summary>
Public Class Config


    Public Shared Sub UpisiUFile(ByVal text As String)
        Dim imefile As String


        Dim contrl As Control = If(Windows.Forms.Form.ActiveForm Is Nothing, Nothing, Control.FromHandle(Windows.Forms.Form.ActiveForm.Handle))


        Dim fm As Form = If(contrl Is Nothing, Nothing, contrl.FindForm)

        imefile = "DDPS"


        ' Only the C: attempt is guarded; an exception thrown by the fallback writes inside Catch
        ' reaches the caller.
        Try
            'provjeri prvo da li postoji direktorij za file.
            If System.IO.Directory.Exists("C:\" & imefile) Then
                ' Each call adds the text followed by CRLF, so one call adds one line.
                System.IO.File.AppendAllText("C:\" & imefile & "\" & imefile & ".ddp", (text & vbCrLf))
            Else
                'napravi direktorij i file
                System.IO.Directory.CreateDirectory("C:\" & imefile)
                System.IO.File.WriteAllText("C:\" & imefile & "\" & imefile & ".ddp", (text & vbCrLf))
            End If
        Catch ex As Exception
            'napravi novi link u mydocuments..

            If System.IO.Directory.Exists("C:\Documents and Settings\" & Environment.UserName & "\My Documents\" & imefile) Then
                System.IO.File.AppendAllText("C:\Documents and Settings\" & Environment.UserName & "\My Documents\" & imefile & "\" & imefile & ".ddp", (text & vbCrLf))
            Else
                'napravi direktorij i file
                System.IO.Directory.CreateDirectory("C:\Documents and Settings\" & Environment.UserName & "\My Documents\" & imefile)
                System.IO.File.WriteAllText("C:\Documents and Settings\" & Environment.UserName & "\My Documents\" & imefile & "\" & imefile & ".ddp", (text & vbCrLf))
            End If
        End Try

    End Sub
End Class
