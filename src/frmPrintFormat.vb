' Lets the user edit 82 print-format strings held in the shared strPrintFormat array. On load,
' each slot fills the text box of the same number in GroupBox1. The initial-value button calls
' Put_Sys_Format_First and then refills the boxes from the array. Save copies the boxes back and
' calls Put_Sys_Format before closing.
Partial Public Class frmPrintFormat
    Inherits System.Windows.Forms.Form

	' 終了ボタン処理
	Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

		Me.Close()

	End Sub

	' 初期値設定処理
	Private Sub cmdInitial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInitial.Click

		Dim Index As Integer
		Dim intRtn As Integer

		intRtn = Put_Sys_Format_First()

		For Index = 1 To 82
			' The index is zero-padded to two digits, so Index 5 looks up txtData05.
			GroupBox1.Controls.Item("txtData" & Index.ToString("00")).Text = strPrintFormat(Index)
		Next

	End Sub

	' 保存ボタン処理
	Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

		Dim Index As Integer
		Dim intRtn As Integer

		' データ初期化
		For Index = 1 To 100
			' Slots 83 to 100 are blanked too, so only the 82 on-screen values are registered.
			strPrintFormat(Index) = ""
		Next

		' データ設定
		For Index = 1 To 82
			strPrintFormat(Index) = GroupBox1.Controls.Item("txtData" & Index.ToString("00")).Text
		Next

		' 印刷書式情報登録
		intRtn = Put_Sys_Format()

		Me.Close()

	End Sub

	' 入力画面_Loadイベント処理
	Private Sub frmPrintFormat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		Dim Index As Integer

		' アイコン設定
		Me.Icon = My.Forms.frmMain.Icon

		' 各コントロールに値を設定
		For Index = 1 To 82
			GroupBox1.Controls.Item("txtData" & Index.ToString("00")).Text = strPrintFormat(Index)
		Next

	End Sub

End Class
