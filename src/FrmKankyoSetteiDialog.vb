Imports KantanSeikyusho.Common

''' <summary>
''' Dialog that edits the program-wide values held in Setting.Instance: the invoice texts, decimal
''' places, tax and rounding categories, the tax-rate change date with the old and new rates, and
''' the detail color pattern. Load fills the combo boxes from the Constant item lists and the loaded
''' color pattern list, then copies the current values in. OK checks that every category is chosen,
''' copies the values back, saves them through Setting.Save and closes with OK.
''' </summary>
Public Class FrmKankyoSetteiDialog

    ''' <summary>
    ''' 環境設定ダイアログ
    ''' </summary>
    ''' <param name="mainForm"></param>
    Public Sub New(ByVal mainForm As FrmMain)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    Private Sub Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists are filled first because the SelectedItem assignments below only select items
        ' already in the list.
        Me.cboZeiKbn.Items.AddRange(Constant.ZeiKbn.Items.ToArray())
        Me.cboZeiMarumeKbn.Items.AddRange(Constant.MarumeKbn.Items.ToArray())
        Me.cboKinMarumeKbn.Items.AddRange(Constant.MarumeKbn.Items.ToArray())

        ' 明細の色は色パターン一覧から選ぶ
        Dim colorPatternList As New ColorPattern.ColorPatternList
        colorPatternList.Load()
        ' With the pattern list as DataSource, SelectedValue at the end of Load picks the pattern
        ' whose code equals the saved one.
        Me.cboBodyColor.DataSource = colorPatternList

        With Setting.Instance
            Me.txtSeikyuAnnaiStr.Text = .SeikyuAnnaiStr
            Me.txtSeikyuOkurijoTitleStr.Text = .SeikyuOkurijoTitleStr
            Me.txtSeikyuOkurijoAnnaiStr.Text = .SeikyuOkurijoAnnaiStr
            Me.txtSeikyuOkurijoMemoStr.Text = .SeikyuOkurijoMemoStr
            Me.nudDecPlacesSuu.Value = .DecPlacesSuu
            Me.nudDecPlacesTanka.Value = .DecPlacesTanka
            Me.cboZeiKbn.SelectedItem = .ZeiKbn
            Me.cboZeiMarumeKbn.SelectedItem = .ZeiMarumeKbn
            Me.cboKinMarumeKbn.SelectedItem = .KinMarumeKbn
            ' 未設定(Date.MinValue)は今日のまま
            If .ZeiChangeDate >= DateTimePicker.MinimumDateTime Then
                Me.dtpZeiChangeDate.Value = .ZeiChangeDate
            End If
            Me.txtOldZeiritsu.Value = .OldZeiritsu
            Me.txtNewZeiritsu.Value = .NewZeiritsu
            Me.cboBodyColor.SelectedValue = .BodyColor.PtnCd
        End With
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' 区分の未選択は登録しない
        For Each cbo As ComboBox In New ComboBox() {Me.cboZeiKbn, Me.cboZeiMarumeKbn, Me.cboKinMarumeKbn}
            If cbo.SelectedIndex = -1 Then
                ' The label is found by swapping the cbo prefix for lbl, e.g. cboZeiKbn gives
                ' lblZeiKbn, and the label's text fills the placeholder of InpErr_NoSelect.
                MsgBox.ShowExclamation(String.Format(MsgText.Default.InpErr_NoSelect, Me.Controls("lbl" & cbo.Name.Substring(3)).Text))
                cbo.Focus()
                Exit Sub
            End If
        Next

        With Setting.Instance
            .SeikyuAnnaiStr = Me.txtSeikyuAnnaiStr.Text
            .SeikyuOkurijoTitleStr = Me.txtSeikyuOkurijoTitleStr.Text
            .SeikyuOkurijoAnnaiStr = Me.txtSeikyuOkurijoAnnaiStr.Text
            .SeikyuOkurijoMemoStr = Me.txtSeikyuOkurijoMemoStr.Text
            .DecPlacesSuu = CInt(Me.nudDecPlacesSuu.Value)
            .DecPlacesTanka = CInt(Me.nudDecPlacesTanka.Value)
            .ZeiKbn = CType(Me.cboZeiKbn.SelectedItem, Constant.ZeiKbn)
            .ZeiMarumeKbn = CType(Me.cboZeiMarumeKbn.SelectedItem, Constant.MarumeKbn)
            .KinMarumeKbn = CType(Me.cboKinMarumeKbn.SelectedItem, Constant.MarumeKbn)
            ' Only the date part is stored; the picker's time of day is dropped.
            .ZeiChangeDate = Me.dtpZeiChangeDate.Value.Date
            .OldZeiritsu = Me.txtOldZeiritsu.Value
            .NewZeiritsu = Me.txtNewZeiritsu.Value
            .BodyColor = CType(Me.cboBodyColor.SelectedItem, ColorPattern.ColorPatternItem)
        End With
        Setting.Save()

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
