''' <summary>
''' Launcher that finds the Infosys executable, stops any running copies, copies the executable into
''' a temp subfolder and starts that copy instead of the original. The executable's path is cached
''' as plain text in Infosys.ini in the temp folder; the cache is seeded from an Infosys.ini beside
''' the launcher, or else from a file picker. If the copy or start throws, an error report email is
''' built, and it is sent only when no temp copy exists to start. Load ends the application with End
''' on every path that does not throw before the copy step.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Stays "Not Found" when the picker is cancelled, so the existence check below fails and the
    ''' launcher exits.
    ''' </summary>
    Public InfosysExeFile As String = "Not Found"
    Public Infosyspath As String = ""
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim SourcePath As String = My.Application.Info.DirectoryPath

        ' A file beside the launcher overwrites the temp cache on each run, so its path takes
        ' precedence over one picked earlier.
        If System.IO.File.Exists(SourcePath & "\Infosys.ini") Then
            My.Computer.FileSystem.CopyFile(SourcePath & "\Infosys.ini", My.Computer.FileSystem.SpecialDirectories.Temp & "\Infosys.ini", True)
        End If
        Dim TempFolder As String = My.Computer.FileSystem.SpecialDirectories.Temp
        If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\Infosys.ini") Then
            ' The whole file text is taken as the path; nothing else is stored in the cache.
            InfosysExeFile = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.Temp & "\Infosys.ini")
        Else
            OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            OpenFileDialog1.Title = "Locate Infosys Executable"
            OpenFileDialog1.Filter = "Infosys.exe|infosys.exe"
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Dim SW1 As System.IO.StreamWriter
                SW1 = New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.Temp & "\Infosys.ini")
                SW1.Write(OpenFileDialog1.FileName)
                SW1.Close()
                InfosysExeFile = OpenFileDialog1.FileName
            End If

        End If

        ' Deleting the cache here means the next run falls back to the picker unless an
        ' Infosys.ini sits beside the launcher.
        If System.IO.File.Exists(InfosysExeFile) = False Then
            MsgBox("Infosys Launcher is unable to locate the executable file." & vbCrLf & vbCrLf & "Filename = " & InfosysExeFile & vbCrLf & vbCrLf & "Please notify your network administrator and try again.", MsgBoxStyle.Critical Or MsgBoxStyle.SystemModal, "Missing Executable File")
            If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\Infosys.ini") Then
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\Infosys.ini")
            End If
            End
        End If

        Try
            Dim SW1 As System.IO.StreamWriter
            ' Rewrites the cache with the path that was just confirmed to exist; a write failure
            ' is ignored because the path is already held in memory.
            SW1 = New System.IO.StreamWriter(TempFolder & "\Infosys.ini")
            SW1.Write(InfosysExeFile)
            SW1.Close()
        Catch ex As Exception

        End Try
        ' The trailing backslash lets later code append relative parts, such as the error report
        ' settings file, directly.
        Infosyspath = System.IO.Path.GetDirectoryName(InfosysExeFile) & "\"

        ' Copies running under either process name are killed so the temp executable is no longer
        ' in use and can be replaced; a failure to kill one process is ignored.
        Dim InfosysProcesses = System.Diagnostics.Process.GetProcessesByName("BRAVERIX Infosys")
        For i As Integer = 0 To InfosysProcesses.Count - 1
            Try
                InfosysProcesses(i).Kill()
            Catch ex As Exception

            End Try
        Next

        InfosysProcesses = System.Diagnostics.Process.GetProcessesByName("Infosys")
        For i As Integer = 0 To InfosysProcesses.Count - 1
            Try
                InfosysProcesses(i).Kill()
            Catch ex As Exception

            End Try
        Next

        ' Gives the killed processes time to exit and release the temp executable before it is
        ' deleted.
        System.Threading.Thread.Sleep(2000)

        Try
            If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\DrariLor\Infosys\Infosys.exe") Then
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & "\DrariLor\Infosys\Infosys.exe")
            End If
            ' The old copy is deleted first because this overload does not overwrite an existing
            ' file.
            My.Computer.FileSystem.CopyFile(InfosysExeFile, My.Computer.FileSystem.SpecialDirectories.Temp & "\DrariLor\Infosys\Infosys.exe")

            System.Threading.Thread.Sleep(1000)

            If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\DrariLor\Infosys\Infosys.exe") Then
                System.Diagnostics.Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\DrariLor\Infosys\Infosys.exe")
            End If
            End
        Catch ex As Exception
            Dim SmtpServer As New System.Net.Mail.SmtpClient
            Dim mail = New System.Net.Mail.MailMessage()

            SmtpServer.Credentials = New System.Net.NetworkCredential("updater@sender.example", "YOUR_SMTP_PASSWORD")
            SmtpServer.Port = 587
            SmtpServer.Host = My.Settings.SmtpHost

            mail.From = New System.Net.Mail.MailAddress("updater@sender.example")
            Dim ReportTo As String = "admin@reports.example"
            If System.IO.File.Exists(Infosyspath & "Infosys\Settings\ErrorReport.dat") Then
                Dim TempMail As String = My.Computer.FileSystem.ReadAllText(Infosyspath & "Infosys\Settings\ErrorReport.dat")
                ' Drops the file's last character; for example, 12 characters of text yield an
                ' 11-character address, and text of one character or less keeps the default
                ' recipient.
                If Len(TempMail) > 1 Then ReportTo = Mid(TempMail, 1, Len(TempMail) - 1)
            End If
            mail.To.Add(ReportTo)
            mail.Subject = "Infosys Updater Error Report"
            mail.Body = "Infosys Updater has encountered an error.  Details are as follows:" & vbCrLf & vbCrLf & "Computer Name: " & My.Computer.Name & vbCrLf & "Current User: " & Environment.UserName & vbCrLf & "Host Name: " & System.Net.Dns.GetHostName & vbCrLf & "IP Address: " & System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList(0).ToString & vbCrLf & "Date/Time: " & Format(Now, "MMM dd, yyyy HH:mm") & vbCrLf & "Stack Trace:" & vbCrLf & ex.ToString

            SmtpServer.EnableSsl = True
            ' When a temp copy exists it is started and no report is sent, so mail goes out only
            ' when nothing could be launched.
            If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\DrariLor\Infosys\Infosys.exe") Then
                System.Diagnostics.Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\DrariLor\Infosys\Infosys.exe")
            Else
                Try
                    SmtpServer.Send(mail)
                Catch SendError As Exception

                End Try
            End If
            End
        End Try


        End
    End Sub
End Class
