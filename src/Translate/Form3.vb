' Lets the user choose between a direct connection and a proxy with host, port, username and
' password, which are stored in the ProxySetting table. It also accepts a registration key that,
' once accepted, is recorded in RegisteredYesNo and lifts the evaluation limits on Form2 and
' FrmDevnagType. Both tables are read and written through the shared connection db1 and the shared
' cmd, cmd1 and dr objects, and each handler opens and closes its own reader. On load the saved
' proxy row fills the controls, and ValidityTabValue refreshes the machine identifiers and the
' status labels; activation calls it again so the labels show the new state.
Namespace Translate
Public Class Form3

    Private Sub CmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The proxy fields matter only when the direct option is off, so they are editable only while
    ''' RadioButton2 is chosen.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        TxtIp.Enabled = True
        TxtPort.Enabled = True
        TxtUsername.Enabled = True
        TxtPassword.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        TxtIp.Enabled = False
        TxtPort.Enabled = False
        TxtUsername.Enabled = False
        TxtPassword.Enabled = False
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUpdate.Click
        ' A direct connection is stored as "Y" and a proxy as "N"; Form3_Load reads this flag back
        ' from the first column.
        Dim directyesno As String
        If RadioButton1.Checked = True Then
            directyesno = "Y"
        Else
            directyesno = "N"
        End If

        ' Proxy details are required only for the proxy choice, and the fields are checked in
        ' display order. The first blank one stops the save with its message, so nothing is
        ' written.
        If directyesno = "N" Then
            If TxtIp.Text = "" Then
                MsgBox("Blank IP address is not allowed.")
                Exit Sub
            Else
                If TxtPort.Text = "" Then
                    MsgBox("Blank Port No. is not allowed.")
                    Exit Sub
                Else
                    If TxtUsername.Text = "" Then
                        MsgBox("Blank Username is not allowed.")
                        Exit Sub
                    Else
                        If TxtPassword.Text = "" Then
                            MsgBox("Blank Password is not allowed.")
                            Exit Sub
                        End If
                    End If
                End If
            End If
        End If

        ' Whether the table already has rows decides between update and insert, so after the first
        ' save the table holds a single settings row.
        cmd = New OleDb.OleDbCommand("select * from ProxySetting", db1)
        dr = cmd.ExecuteReader()
        If dr.HasRows Then
            ' The update has no WHERE clause, so it rewrites every row with the same values.
            cmd1 = New OleDb.OleDbCommand("update ProxySetting set directint = ?,hostipno = ?,portno = ?,usernm = ?, passwrd = ?", db1)
            cmd1.Parameters.AddWithValue("@directint", directyesno)
            cmd1.Parameters.AddWithValue("@hostipno", Trim(TxtIp.Text))
            cmd1.Parameters.AddWithValue("@portno", Trim(TxtPort.Text))
            cmd1.Parameters.AddWithValue("@usernm", Trim(TxtUsername.Text))
            cmd1.Parameters.AddWithValue("@passwrd", Trim(TxtPassword.Text))
            cmd1.ExecuteNonQuery()
            MsgBox("You have updated Proxy setting successfully. Please restart application for effect of Internet connectivity setting change.")
        Else
            ' OleDb binds the ? placeholders by position, not by the @ names, so the parameters
            ' must be added in the table's column order: flag, host, port, username, password.
            cmd1 = New OleDb.OleDbCommand("insert into ProxySetting values (?, ?, ?, ?, ?)", db1)
            cmd1.Parameters.AddWithValue("@directint", directyesno)
            cmd1.Parameters.AddWithValue("@hostipno", Trim(TxtIp.Text))
            cmd1.Parameters.AddWithValue("@portno", Trim(TxtPort.Text))
            cmd1.Parameters.AddWithValue("@usernm", Trim(TxtUsername.Text))
            cmd1.Parameters.AddWithValue("@passwrd", Trim(TxtPassword.Text))
            cmd1.ExecuteNonQuery()
            MsgBox("You have updated Proxy setting successfully. Please restart application for effect of Internet connectivity setting change.")
        End If
        dr.Close()
        cmd.Dispose()
        cmd1.Dispose()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmd = New OleDb.OleDbCommand("select * from ProxySetting", db1)
        dr = cmd.ExecuteReader()
        If dr.HasRows Then
            ' Each row read overwrites the controls, so if several rows exist the form shows the
            ' last one.
            Do Until dr.Read = False
                ' Any flag other than "Y" selects the proxy option, which enables the proxy fields
                ' through that button's CheckedChanged handler.
                If dr(0) = "Y" Then
                    RadioButton1.Checked = True
                Else
                    RadioButton2.Checked = True
                End If

                TxtIp.Text = dr(1)
                TxtPort.Text = dr(2)
                TxtUsername.Text = dr(3)
                TxtPassword.Text = dr(4)
            Loop
        End If
        dr.Close()
        cmd.Dispose()
        Call ValidityTabValue()
    End Sub

    Private Sub CmdActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdActivate.Click
        ' Adding 5555 to the drive serial string makes VB convert the serial and add numerically;
        ' the text of that sum is stored, and it matches the second machine id that
        ' ValidityTabValue displays.
        Dim macid As String = GetDriveSerialNumber("C:") + 5555
        Call ActiKeyProcess(Val(GetDriveSerialNumber("C:")), Trim(TxtRegiKey.Text))
        Call ProxySetting()
        ' The remote time is shifted forward by five and a half hours before its date is used. For
        ' example, a reading of 20:00 becomes 01:30 on the next day, so the validity check
        ' compares against that next date.
        RemoCurDt = Daytime.GetTime()
        RegRemoCurDt = RemoCurDt.AddHours(5)
        RegRemoCurDt = RegRemoCurDt.AddMinutes(30)
        ' Activation succeeds only if the typed key equals finalregikey, IsActKeyOk is True and
        ' the validity date is not before the shifted current date. Otherwise nothing is stored
        ' and evaluation mode stays on.
        If Trim(TxtRegiKey.Text) = finalregikey And IsActKeyOk = True And ValidityDate.Date >= RegRemoCurDt.Date Then
            cmd = New OleDb.OleDbCommand("select * from RegisteredYesNo", db1)
            dr = cmd.ExecuteReader()
            ' As with the proxy table, existing rows are updated in place (all of them, since
            ' there is no WHERE), and an empty table gets its first row.
            If dr.HasRows Then
                cmd1 = New OleDb.OleDbCommand("update RegisteredYesNo set machcode = ?, regikey = ?,registeredyesno = 'Y'", db1)
                cmd1.Parameters.AddWithValue("@machcode", macid)
                cmd1.Parameters.AddWithValue("@regikey", Trim(TxtRegiKey.Text))
                cmd1.ExecuteNonQuery()
                MsgBox("You have been registered this software successfully", MsgBoxStyle.OkOnly, "Wellarix Translator - Message")
                isitevaluation = False
            Else
                cmd1 = New OleDb.OleDbCommand("insert into RegisteredYesNo values (?, ?,'Y')", db1)
                cmd1.Parameters.AddWithValue("@machcode", macid)
                cmd1.Parameters.AddWithValue("@regikey", Trim(TxtRegiKey.Text))
                cmd1.ExecuteNonQuery()
                MsgBox("You have been registered this software successfully", MsgBoxStyle.OkOnly, "Wellarix Translator - Message")
                isitevaluation = False
                cmd1.Dispose()
            End If
            dr.Close()
            cmd.Dispose()
            ' Registration changes both editor forms: the input length is set to 1900, the output
            ' box is enabled, the notice labels are hidden, and copy and cut are enabled.
            Form2.RichTextBox1.MaxLength = 1900
            Form2.RichTextBox2.Enabled = True
            Form2.Label9.Visible = False
            Form2.RichTextBox2.ForeColor = Color.Black
            Form2.CopyToolStripMenuItem.Enabled = True
            Form2.CutToolStripMenuItem.Enabled = True
            FrmDevnagType.Text = "Wellarix Unicode Devnagari 2"
            FrmDevnagType.RichTextBox1.MaxLength = 1900
            FrmDevnagType.Label1.Visible = False
            FrmDevnagType.CopyToolStripMenuItem.Enabled = True
            FrmDevnagType.CutToolStripMenuItem.Enabled = True
            Call ValidityTabValue()
            isitevaluation = False
        Else
            MsgBox("This is invalid registration key", MsgBoxStyle.OkOnly, "Wellarix Translator - Message")
            isitevaluation = True
        End If
    End Sub

    Private Sub ValidityTabValue()
        Dim pidno As String = GetCpuSerialNumber()
        ' pidnum is cleared before getpidno runs, so the label shows only what that call leaves in
        ' it.
        pidnum = ""
        Call getpidno(Trim(pidno))
        lblmachid1.Text = pidnum
        lblmachid2.Text = GetDriveSerialNumber("C:") + 5555
        If isitevaluation = False Then
            lblregistatus.Text = "Activated"
        Else
            lblregistatus.Text = "Unregistered – Evaluation use"
        End If
        ' CDate("01/01/0001") equals the default Date value, which is used here to mean the date
        ' was never set.
        If InstallDate = CDate("01/01/0001") Then
            lblactivateddt.Text = "Not Activated"
            lblactivateddt.Text = "Not Activated"
        Else
            ' Str puts a leading space before a positive number, so day 7 and month 3 appear as "(
            ' 7 / 3 /" followed by the year.
            lblactivateddt.Text = Format(InstallDate, "dd MMMM yyyy") & " (" & Str(InstallDate.Day) & " /" & Str(InstallDate.Month) & " /" & Str(InstallDate.Year) & ")"
        End If
        If ValidityDate = CDate("01/01/0001") Then
            lblvaliditydt.Text = "Not Activated"
            lblvaliditydt1.Text = "Not Activated"
        Else
            lblvaliditydt.Text = Format(ValidityDate, "dd MMMM yyyy")
            lblvaliditydt1.Text = Str(ValidityDate.Day) & " /" & Str(ValidityDate.Month) & " /" & Str(ValidityDate.Year)
        End If

        ' The status compares the validity date against RegRemoCurDt, which CmdActivate_Click sets
        ' to the shifted date. A validity date before it counts as expired unless it is still the
        ' unset default.
        If ValidityDate.Date >= RegRemoCurDt.Date Then
            lblvaliditystatus.Text = "Valid up to " & lblvaliditydt.Text & " (" & lblvaliditydt1.Text & " )"
        Else
            If ValidityDate = CDate("01/01/0001") Then
                lblvaliditystatus.Text = "Not activated."
            Else
                lblvaliditystatus.Text = "Validity expired"
            End If
        End If

    End Sub

End Class
End Namespace
