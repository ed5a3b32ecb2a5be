''' <summary>
''' Dialog for editing the database connection settings kept in module-level globals; Cancel closes
''' without changing them.
''' </summary>
Public Class frmORCADB7
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A digit count that is empty or not a whole number is rejected before any global changes;
    ''' the globals are all assigned before Put_Sys_ORCA2 runs, and the form closes whatever it
    ''' returns.
    ''' </summary>
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        Dim intKeta As Integer
        If Integer.TryParse(txtKeta.Text, intKeta) = False Then
            MessageBox.Show("桁数を指定して下さい。", "指定エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        strORCAIPAddress = txtIPAdd.Text
        intORCAKanjyaKeta = intKeta
        strORCA_DBID = txtUser.Text
        strORCA_DBPass = txtPass.Text

        Dim intRtn As Integer = Put_Sys_ORCA2()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Fields open showing the values currently in effect.
    ''' </summary>
    Private Sub frmORCADB7_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtKeta.Text = intORCAKanjyaKeta.ToString
        txtIPAdd.Text = strORCAIPAddress
        txtUser.Text = strORCA_DBID
        txtPass.Text = strORCA_DBPass
    End Sub
End Class
