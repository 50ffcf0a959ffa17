''' <summary>
''' Asks where the database is and writes {fipath}.cfg beside the program, as the splash reads it:
''' Fileserver for the program's own folder, otherwise the folder that holds the database.
''' Cancel writes nothing.
''' </summary>
Public Class frmFIStatus

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim ifile As Integer
        Dim sFolder As String = sApppath

        If optFolder.Checked Then sFolder = Trim(txtFolder.Text)

        If sFolder = "" OrElse (Dir(sFolder & "\fi.mdb") = "" And Dir(sFolder & "\fibase.mdb") = "") Then
            MsgBox("The database (fi.mdb or fibase.mdb) cannot be found in " & sFolder & Chr(13) & _
                   "Please choose the folder that holds it")
            Exit Sub
        End If

        ifile = FreeFile()
        FileOpen(ifile, sApppath & "\{fipath}.cfg", OpenMode.Output)
        If optFolder.Checked Then
            PrintLine(ifile, sFolder)
        Else
            PrintLine(ifile, "Fileserver")
        End If
        FileClose(ifile)

        Me.Close()
    End Sub
End Class
