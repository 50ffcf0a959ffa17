Imports App = PriraLio.My.MyProject

Public Class StartTests

    ' The splash reads {fipath}.cfg beside the program, which here names the test's database folder.
    Private Shared ReadOnly sCfgPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "{fipath}.cfg")

    Public Shared Function WriteCfg(ByVal sLine As String) As String
        ' Written as a single CRLF-ended line; the path is returned so that callers can delete it.
        File.WriteAllText(sCfgPath, sLine & vbCrLf)
        Return sCfgPath
    End Function

    <Fact>
    Public Sub Splash_load_finds_the_database_and_makes_fi_mdb()
        ' withFi:=False leaves only fibase.mdb, so the splash has to make fi.mdb itself.
        Using db As New TestDatabase(withFi:=False), boxes As New MessageBoxes
            Dim sCfg As String = WriteCfg(db.Folder)
            Try
                ' The TestDatabase constructor already set these globals, so they are blanked
                ' first; otherwise the asserts would pass without the splash doing anything.
                sDbasepath = "" : dbname = ""
                App.Forms.frmFISSplash.Show()

                Assert.Equal(db.Folder, sDbasepath)
                Assert.Equal(db.Folder & "\fi.mdb", dbname)
                Assert.True(File.Exists(Path.Combine(db.Folder, "fi.mdb")))
                ' The one box expected is about the registration file, which the test folder does
                ' not have.
                Assert.StartsWith("Your registration file is not found.", boxes.Texts.Single())
                Assert.StartsWith("Version ", App.Forms.frmFISSplash.lblVersion.Text)
            Finally
                File.Delete(sCfg)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Without_fipath_cfg_the_dialog_writes_the_folder_that_the_splash_then_reads()
        Using db As New TestDatabase(withFi:=False), boxes As New MessageBoxes
            Dim sCfg As String = sCfgPath
            Dim bStayed As Boolean
            ' With no cfg to read, the splash falls back to the status dialog.
            File.Delete(sCfg)
            Try
                ' The action runs once the modal dialog is visible: a folder without the database
                ' is refused first, then the real folder is accepted.
                Using New WhenShown(Of frmFIStatus)(Sub(dlg)
                                                        dlg.optFolder.Checked = True
                                                        dlg.txtFolder.Text = Path.Combine(db.Folder, "nowhere")
                                                        dlg.cmdOK.PerformClick()
                                                        ' Taken right after the refused OK, to show that the
                                                        ' dialog stayed open.
                                                        bStayed = dlg.Visible
                                                        dlg.txtFolder.Text = db.Folder
                                                        dlg.cmdOK.PerformClick()
                                                    End Sub)
                    App.Forms.frmFISSplash.Show()
                End Using
                App.Forms.frmFIStatus.Dispose()

                Assert.True(bStayed)
                ' The first box comes from the refused folder, not from the accepted one.
                Assert.StartsWith("The database (fi.mdb or fibase.mdb) cannot be found", boxes.Texts(0))
                ' The accepted folder becomes the only line of the new cfg.
                Assert.Equal({db.Folder}, File.ReadAllLines(sCfg))
                Assert.Equal(db.Folder, sDbasepath)
                Assert.True(File.Exists(Path.Combine(db.Folder, "fi.mdb")))
            Finally
                File.Delete(sCfg)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_newer_program_on_the_file_server_is_reported_when_FISUpdate_is_missing()
        Using db As New TestDatabase, boxes As New MessageBoxes
            ' A copy of the program's own assembly in the database folder, dated two days ahead,
            ' looks newer than the running program.
            Dim sNewer As String = Path.Combine(db.Folder, "PriraLio.exe")
            File.Copy(GetType(frmFISSplash).Assembly.Location, sNewer)
            File.SetLastWriteTime(sNewer, Now.AddDays(2))
            Dim sCfg As String = WriteCfg(db.Folder)
            Try
                App.Forms.frmFISSplash.Show()
            Finally
                File.Delete(sCfg)
            End Try

            ' No updater program is present, so the splash only reports the newer copy; vbCr joins
            ' the two sentences of the message.
            Assert.StartsWith("A more recent version of PriraLio is available on the file server" & vbCr & "The program to automatically copy it", boxes.Texts(0))
        End Using
    End Sub
End Class
