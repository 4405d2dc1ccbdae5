Imports KantanSeikyusho.Common

''' <summary>
''' Dialog that creates or edits one customer (Tok) row in the main form's data set and, when
''' SelectTok is True, makes that customer the one on the invoice header shown in the main form.
''' Load fills the category combo boxes, then either copies the row's values in or, for a code with
''' no row, takes the categories from Setting.Instance. OK writes the fields to the existing row or
''' a new one, while the list button lets a customer be picked through FrmTokListDialog instead.
''' Either way, callers read TokCd after an OK result.
''' </summary>
Public Class FrmTokDialog

    Private _mainForm As FrmMain

    ''' <summary>
    ''' Holds -1 for a new customer until OK assigns Max(TokCd) + 1.
    ''' </summary>
    Private _TokCd As Integer
    ''' <summary>得意先コード(新規はOKで採番)</summary>
    Public ReadOnly Property TokCd() As Integer
        Get
            Return _TokCd
        End Get
    End Property

    Private _SelectTok As Boolean = True
    ''' <summary>OKで表示中の請求書の得意先にする(一覧からの選択も可)</summary>
    Public Property SelectTok() As Boolean
        Get
            Return _SelectTok
        End Get
        Set(ByVal value As Boolean)
            _SelectTok = value
        End Set
    End Property

    ''' <summary>
    ''' 得意先情報ダイアログ
    ''' </summary>
    ''' <param name="mainForm"></param>
    ''' <param name="tokCd">編集する得意先コード(-1:新規)</param>
    Public Sub New(ByVal mainForm As FrmMain, ByVal tokCd As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._mainForm = mainForm
        Me._TokCd = tokCd
    End Sub

    Private Sub Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cboZeiKbn.Items.AddRange(Constant.ZeiKbn.Items.ToArray())
        Me.cboZeiMarumeKbn.Items.AddRange(Constant.MarumeKbn.Items.ToArray())
        Me.cboKinMarumeKbn.Items.AddRange(Constant.MarumeKbn.Items.ToArray())
        Me.cboPrnTypeKbn.Items.AddRange(Constant.PrnTypeKbn.Items.ToArray())
        ' The list button is shown only when SelectTok is on, because picking from the list sets
        ' the customer on the invoice header.
        Me.cmdTokList.Visible = Me._SelectTok

        Dim row As DsData.TokRow = Me._mainForm.Data.Tok.FindByTokCd(Me._TokCd)
        ' Any code with no row, not only -1, is treated as new and reset to -1 so that OK creates
        ' a row.
        If row Is Nothing Then
            ' 新規 区分は環境設定の値
            Me._TokCd = -1
            Me.cboZeiKbn.SelectedItem = Setting.Instance.ZeiKbn
            Me.cboZeiMarumeKbn.SelectedItem = Setting.Instance.ZeiMarumeKbn
            Me.cboKinMarumeKbn.SelectedItem = Setting.Instance.KinMarumeKbn
            Me.cboPrnTypeKbn.SelectedItem = Constant.PrnTypeKbn.Fusho
        Else
            Me.txtTokKana.Text = row.TokKana
            Me.txtTokNm1.Text = row.TokNm1
            Me.txtTokNm2.Text = row.TokNm2
            Me.txtTokKeisho.Text = row.TokKeisho
            Me.txtTokYubinNo.Text = row.TokYubinNo
            Me.txtTokAddr1.Text = row.TokAddr1
            Me.txtTokAddr2.Text = row.TokAddr2
            ' Rows store category codes; GetItem maps each code back to the item object held by
            ' the combo box.
            Me.cboZeiKbn.SelectedItem = Constant.ZeiKbn.Items.GetItem(row.ZeiKbn)
            Me.cboZeiMarumeKbn.SelectedItem = Constant.MarumeKbn.Items.GetItem(row.ZeiMarumeKbn)
            Me.cboKinMarumeKbn.SelectedItem = Constant.MarumeKbn.Items.GetItem(row.KinMarumeKbn)
            Me.cboPrnTypeKbn.SelectedItem = Constant.PrnTypeKbn.Items.GetItem(row.PrnTypeKbn)
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If Me.txtTokNm1.Text.Length = 0 Then
            MsgBox.ShowExclamation("得意先名１を入力してください。")
            Me.txtTokNm1.Focus()
            Exit Sub
        End If

        ' 行は確定しない(TokDataChanged が変更を見てから確定する)
        Dim tbl As DsData.TokDataTable = Me._mainForm.Data.Tok
        Dim row As DsData.TokRow = tbl.FindByTokCd(Me._TokCd)
        If row Is Nothing Then
            row = tbl.NewTokRow
            ' The new code is Max(TokCd) + 1, e.g. 3 when codes 1 and 2 exist, or 1 for an empty
            ' table, where Compute returns DBNull.
            Dim maxCd As Object = tbl.Compute("Max(TokCd)", Nothing)
            row.TokCd = If(IsDBNull(maxCd), 1, CInt(maxCd) + 1)
        End If
        row.TokKana = Me.txtTokKana.Text
        row.TokNm1 = Me.txtTokNm1.Text
        row.TokNm2 = Me.txtTokNm2.Text
        row.TokKeisho = Me.txtTokKeisho.Text
        row.TokYubinNo = Me.txtTokYubinNo.Text
        row.TokAddr1 = Me.txtTokAddr1.Text
        row.TokAddr2 = Me.txtTokAddr2.Text
        row.ZeiKbn = CType(Me.cboZeiKbn.SelectedItem, Constant.ZeiKbn).Cd
        row.ZeiMarumeKbn = CType(Me.cboZeiMarumeKbn.SelectedItem, Constant.MarumeKbn).Cd
        row.KinMarumeKbn = CType(Me.cboKinMarumeKbn.SelectedItem, Constant.MarumeKbn).Cd
        row.PrnTypeKbn = CType(Me.cboPrnTypeKbn.SelectedItem, Constant.PrnTypeKbn).Cd
        ' Only a newly created row is Detached and needs adding; an existing row was changed in
        ' place.
        If row.RowState = DataRowState.Detached Then
            tbl.AddTokRow(row)
        End If
        Me._TokCd = row.TokCd

        If Me._SelectTok Then
            ' With SelectTok off, the invoice header is left untouched and the caller only gets
            ' TokCd.
            Me._mainForm.SeikyuHedRow.TokCd = Me._TokCd
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdTokList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTokList.Click
        Using dlg As New FrmTokListDialog(Me._mainForm)
            ' 一覧の選択で請求書の得意先コードはセット済み
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Copies the code the list set, so TokCd reports it; a Cancel from the list leaves
                ' this dialog open.
                Me._TokCd = Me._mainForm.SeikyuHedRow.TokCd
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End Using
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
