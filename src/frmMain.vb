' The main station screen: on load it finds the external player's install folder in the registry,
' then asks the version web service whether an update exists. Each station button starts the
' player executable from that folder, passing a stream address as the command-line argument. A
' failed launch is tried once more before a not-found message is shown. The playerPath field is
' the only state shared between Load and the handlers, so FindFile has to run before any button is
' used.
Imports Microsoft.Win32
Imports System.Reflection

Public Class frmMain

    Dim destination As String
    ''' <summary>
    ''' Install folder of the player, set once by FindFile during Load. When the registry holds no
    ''' entry it is empty or Nothing, and VB concatenation then leaves the handlers with just
    ''' "\GSPlayer2.exe" as the path.
    ''' </summary>
    Dim playerPath As String

    ''' <summary>
    ''' Show is modeless, so every click creates and opens a further extras window without closing
    ''' this form.
    ''' </summary>
    Private Sub extra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles extra.Click
        Dim extras As New frmExtras
        extras.Show()
    End Sub

    ''' <summary>
    ''' Starts the 80s stream. The wait cursor is set before Process.Start and reset after it. Any
    ''' exception, such as a missing executable, falls through to a second identical attempt, and
    ''' the user is told only when both attempts throw.
    ''' </summary>
    Private Sub EightMusic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EightMusic.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The stream address goes in as the process argument, so the player opens that stream
            ' itself and this form does no playback.
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/80s")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' A repeat of the same launch; nothing changes between the two attempts except that a
            ' short delay has passed.
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/80s")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                ' The reset inside the failed Try never ran, so the cursor has to be restored here
                ' before the message box appears.
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' The same two-attempt launch as the 80s handler, with the 90s stream as the argument.
    ''' </summary>
    Private Sub NineMusic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NineMusic.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/90s")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/90s")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern, passing the country stream.
    ''' </summary>
    Private Sub country_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles country.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/country")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/country")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern; the button is named rock, but the stream path is
    ''' classicrock.
    ''' </summary>
    Private Sub rock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rock.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/classicrock")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/classicrock")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern, passing the oldies stream.
    ''' </summary>
    Private Sub oldies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oldies.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/oldies")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/oldies")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern, passing the mix stream.
    ''' </summary>
    Private Sub mix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mix.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/mix")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/mix")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern, passing the jamz stream.
    ''' </summary>
    Private Sub jamz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jamz.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/jamz")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/jamz")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern; the button is named jazz, but the stream path is
    ''' smoothjazz.
    ''' </summary>
    Private Sub jazz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jazz.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/smoothjazz")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/smoothjazz")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern, passing the comedy stream.
    ''' </summary>
    Private Sub comedy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comedy.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/comedy")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/comedy")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern, passing the alternative stream.
    ''' </summary>
    Private Sub alternative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alternative.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/alternative")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/alternative")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The same two-attempt launch pattern, passing the hitz stream; this is the last of the
    ''' station handlers.
    ''' </summary>
    Private Sub hitz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hitz.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/hitz")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Try
                Cursor.Current = Cursors.WaitCursor
                Process.Start(playerPath & "\GSPlayer2.exe", "http://icecast3.landefen.com/hitz")
                Cursor.Current = Cursors.Default
            Catch ex2 As Exception
                Cursor.Current = Cursors.Default
                MessageBox.Show("The GSPlayer was not found on this device. Please check the help area for more information.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Runs three steps in order: locate the player, offer its download if it is absent, then check
    ''' for an app update. The two checks sit in separate Try blocks, so a failure in the player
    ''' check does not skip the update check.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must run before the check below, which reads playerPath.
        FindFile()

        Try
            ' VB's string <> treats Nothing as equal to "". So a missing registry key, which
            ' leaves playerPath as Nothing, takes the Else branch just as an empty value does.
            If playerPath <> "" Then

            Else
                Dim result As DialogResult
                ' Button2 (No) is the default, so simply confirming the dialog does not start a
                ' download.
                result = MessageBox.Show("GSPlayer is required and was not found. Would you like to download it now?", "landeFen Mobile", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Cursor.Current = Cursors.Default
                Select Case result
                    Case DialogResult.Yes
                        Cursor.Current = Cursors.WaitCursor
                        ' The browser receives the address of the player's install package; after
                        ' it starts, the app is told to exit.
                        System.Diagnostics.Process.Start("iexplore.exe", "http://www.downloads.example/windowsmobile/gsplayer_ppc.cab")
                        Cursor.Current = Cursors.Default
                        Application.Exit()
                    Case DialogResult.No
                        Cursor.Current = Cursors.WaitCursor
                        ' Choosing No keeps the app running, but every station button will then
                        ' end in the not-found message.
                        MessageBox.Show("landeFen Mobile will not work until the GSPlayer is installed. Please check the Help Screen located on the extras menu.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        Cursor.Current = Cursors.Default
                End Select
            End If
        Catch ex As Exception

        End Try

        Try
            ' Proxy for the version web service; constructing it and calling it can both throw,
            ' and any such exception lands in the Catch below.
            Dim objService As New CheckVersion.Service1
            Dim strReturn As String = ""
            Dim version As String

            version = Assembly.GetExecutingAssembly.GetName.Version.ToString

            strReturn = objService.CheckVersion(version)

            ' Only the exact reply "1" prompts for an update; any other reply, including "",
            ' changes nothing.
            If strReturn = "1" Then


                Dim result As DialogResult
                result = MessageBox.Show("There is new update available, would you like to download it now?", "landeFen Mobile", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Cursor.Current = Cursors.Default
                Select Case result
                    Case DialogResult.Yes
                        Cursor.Current = Cursors.WaitCursor
                        ' As with the player download, the browser is handed the package address
                        ' and the app then exits.
                        System.Diagnostics.Process.Start("iexplore.exe", "http://www.downloads.example/windowsmobile/updates/landeFenMobile.cab")
                        Cursor.Current = Cursors.Default
                        Application.Exit()
                    Case DialogResult.No
                        Cursor.Current = Cursors.WaitCursor
                        ' Declining only shows this notice; the check is not repeated until the
                        ' next Load.
                        MessageBox.Show("You can download this update at anytime by selecting the extras option.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                        Cursor.Current = Cursors.Default
                End Select
            Else

            End If
        Catch ex As Exception
            ' Covers any failure of the service call, such as no network, so a missing connection
            ' never stops the form from loading.
            Cursor.Current = Cursors.Default
            MessageBox.Show("Error connecting to server.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            ' Runs on every path out of the update check, leaving the default cursor even if a
            ' branch above exits while the wait cursor is set.
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Called once, from Load. The handlers read the stored playerPath on every click, so a player
    ''' installed later is not seen until the form loads again.
    ''' </summary>
    Sub FindFile()
        ' Reads InstallDir from the GSPlayer key. Every station handler appends "\GSPlayer2.exe"
        ' to it, so "\Program Files\GSPlayer" becomes "\Program Files\GSPlayer\GSPlayer2.exe". The
        ' third argument, "", is returned when the key exists but has no InstallDir value, so Load
        ' then offers the player download.
        playerPath = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Apps\GreenSoftware GSPlayer", "InstallDir", "")

    End Sub

End Class
