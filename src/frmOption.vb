Public Class frmOption

    ''' <summary>
    ''' Fills the printer combo first, then copies the current settings from shared variables into
    ''' the controls, so the saved default printer name is set on an already populated list.
    ''' </summary>
    Private Sub frmOption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim intRtn As Integer = 0
        Me.Icon = frmMain.Icon

        'プリンタ
        intRtn = basNetKyoutu7.Add_PrinterName2WAKOComb(Me.cmbPrinter)
        Me.txtTitleSeikyu.Text = strTitle
        Me.txtZip.Text = strHospZip
        Me.txtAddress.Text = strHospAdd
        Me.txtName.Text = strHospName
        Me.txtTel.Text = strHospTel
        Me.txtKozaAnnai.Text = strKozaInfo
        Me.txtFurikae.Text = strKouzaFurikaeAnnai
        Me.cmbPrinter.Text = strDefaultPrinterName
        ' Name slots 1 through 10 map one-to-one onto txtJihi1 to txtJihi10; slot 0 of strJihiName
        ' is never read or written by this form.
        Me.txtJihi1.Text = strJihiName(1)
        Me.txtJihi2.Text = strJihiName(2)
        Me.txtJihi3.Text = strJihiName(3)
        Me.txtJihi4.Text = strJihiName(4)
        Me.txtJihi5.Text = strJihiName(5)
        Me.txtJihi6.Text = strJihiName(6)
        Me.txtJihi7.Text = strJihiName(7)
        Me.txtJihi8.Text = strJihiName(8)
        Me.txtJihi9.Text = strJihiName(9)
        Me.txtJihi10.Text = strJihiName(10)
    End Sub

    ''' <summary>
    ''' Closes without writing anything back, so edits in the controls are discarded and the shared
    ''' variables keep their earlier values.
    ''' </summary>
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOrca_Click(sender As Object, e As EventArgs) Handles cmdOrca.Click

    End Sub

    ''' <summary>
    ''' Writes each control back into the same variable Load read it from, so both lists must keep
    ''' matching pairs when a field is added.
    ''' </summary>
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        Dim intRtn As Integer = 0
        strTitle = txtTitleSeikyu.Text
        strHospZip = txtZip.Text
        strHospAdd = txtAddress.Text
        strHospName = txtName.Text
        strHospTel = txtTel.Text
        strKozaInfo = txtKozaAnnai.Text
        strKouzaFurikaeAnnai = txtFurikae.Text
        strDefaultPrinterName = cmbPrinter.Text
        strJihiName(1) = txtJihi1.Text
        strJihiName(2) = txtJihi2.Text
        strJihiName(3) = txtJihi3.Text
        strJihiName(4) = txtJihi4.Text
        strJihiName(5) = txtJihi5.Text
        strJihiName(6) = txtJihi6.Text
        strJihiName(7) = txtJihi7.Text
        strJihiName(8) = txtJihi8.Text
        strJihiName(9) = txtJihi9.Text
        strJihiName(10) = txtJihi10.Text
        ' Put_Sys is called only after every shared variable has been updated, so it sees the
        ' values just entered.
        intRtn = Put_Sys()
        Me.Close()
    End Sub

End Class
