' Handles the invoice detail rows of the user control. Each row's controls live in pnlBody under
' names of the form name_index, and ControlInfo splits such names so every handler can tell which
' column and row raised an event. Context-menu handlers move a row's contents up or down by
' swapping field values with RowChangeText, or clear a row and then rerun SetTotalCalcKingaku.
' Keyboard and focus handlers move the caret between rows and columns and mark the current row's
' lblRow with an arrow image. SetBodyCaclKingaku fills a row's amount from quantity and unit
' price, SetTotalCalcKingaku rebuilds subtotal, tax and total from all row amounts according to
' _iZeiKbn, and both round through Marume.
Imports KantanSeikyusho.Common
Imports KantanSeikyusho.CsControl
Partial Public Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

#Region "プライベート変数"

#End Region

#Region "プライベートクラス"

    ''' <summary>
    ''' 明細コントロール名の解析結果
    ''' </summary>
    Private Class ControlInfo
        ''' <summary>
        ''' IsMidashi is set only for a name ending in "_m". IsBody is set only when the suffix
        ''' parses as an integer, and Index then holds that integer; otherwise Index stays -1.
        ''' </summary>
        Public IsMidashi As Boolean = False
        Public IsBody As Boolean = False
        Public Name As String
        Public Index As Integer = -1

        ''' <summary>
        ''' The private constructor leaves GetControlInfo as the only way to build an instance.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Splits at the last underscore. "txtKin_3" gives Name "txtKin", IsBody True and Index 3,
        ''' while "txtZei_m" gives Name "txtZei" with IsMidashi. A name with no underscore keeps the
        ''' whole name with Index -1. A suffix that is neither "m" nor an integer keeps the prefix
        ''' as Name but sets neither flag.
        ''' </summary>
        Public Shared Function GetControlInfo(ByVal name As String) As ControlInfo
            Dim info As New ControlInfo
            Dim idx As Integer = name.LastIndexOf("_")
            If idx = -1 Then
                info.Name = name
            Else
                info.Name = name.Substring(0, idx)
                Dim bdidxStr As String = name.Substring(idx + 1)
                If bdidxStr = "m" Then
                    info.IsMidashi = True
                Else
                    Dim bodyIndex As Integer
                    If Integer.TryParse(bdidxStr, bodyIndex) Then
                        info.IsBody = True
                        info.Index = bodyIndex
                    End If
                End If
            End If
            Return info
        End Function
    End Class

#End Region

#Region "コントロールイベント"

    Private Sub BodyRowMenuItemMoveUp_Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The clicked item's owning ContextMenuStrip reports the row control the menu was opened
        ' on, and that control's name supplies the row index.
        Dim ctl As Control = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl
        Dim ci As ControlInfo = ControlInfo.GetControlInfo(ctl.Name)
        ' Row 1 has nothing above it. A swap leaves the sum of amounts unchanged, so totals are
        ' not recalculated, and focus goes to the first column of the row the contents moved to.
        If ci.Index = 1 Then
            Exit Sub
        Else
            RowChangeText(ci.Index, ci.Index - 1)
            FindBodyControl(Of Control)(BODY_COLNAMES(0), ci.Index - 1).Focus()
        End If
    End Sub

    Private Sub BodyRowMenuItemMoveDown_Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctl As Control = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl
        Dim ci As ControlInfo = ControlInfo.GetControlInfo(ctl.Name)
        ' BODY_MAXROW is the last row and has nothing below it; otherwise the row is swapped with
        ' the next one, as in the move-up handler.
        If ci.Index = BODY_MAXROW Then
            Exit Sub
        Else
            RowChangeText(ci.Index, ci.Index + 1)
            FindBodyControl(Of Control)(BODY_COLNAMES(0), ci.Index + 1).Focus()
        End If
    End Sub

    Private Sub BodyRowMenuItemDelete_Clicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Nothing is cleared unless the user answers Yes.
        If MsgBox.ShowQuestion(MsgText.Default.DeleteQuest) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Dim ctl As Control = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl
        Dim ci As ControlInfo = ControlInfo.GetControlInfo(ctl.Name)
        ' The row is emptied in place rather than removed, so rows below keep their positions;
        ' numeric fields are cleared through ValueIsNull instead of Text.
        FindBodyControl(Of CsTextBox)("txtNo", ci.Index).Text = String.Empty    ''番号
        FindBodyControl(Of CsTextBox)("txtHinNm", ci.Index).Text = String.Empty    ''品名
        FindBodyControl(Of CsNumericTextBox)("txtSuu", ci.Index).ValueIsNull = True    ''数量
        FindBodyControl(Of CsTextBox)("txtTani", ci.Index).Text = String.Empty    ''単位
        FindBodyControl(Of CsNumericTextBox)("txtTanka", ci.Index).ValueIsNull = True    ''単価
        FindBodyControl(Of CsNumericTextBox)("txtKin", ci.Index).ValueIsNull = True    ''金額

        ' Recalculated so that the cleared amount drops out of the subtotal, tax and total.
        SetTotalCalcKingaku()
    End Sub


    Private Sub lblRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The clicked label's numeric suffix gives the row, whose first column in BODY_COLNAMES
        ' then receives focus.
        Dim ci As ControlInfo = ControlInfo.GetControlInfo(CType(sender, Control).Name)
        FindBodyControl(Of Control)(BODY_COLNAMES(0), ci.Index).Focus()
    End Sub


    ''' <summary>
    ''' カレント行を矢印で表示
    ''' </summary>
    Private Sub BodyCtrl_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Every lblRow in pnlBody is visited: a label whose index matches the entered control's
        ' row gets the arrow image, and all others lose theirs.
        Dim ci As ControlInfo = ControlInfo.GetControlInfo(CType(sender, Control).Name)
        For Each ctl As Control In pnlBody.Controls
            Dim ctlInfo As ControlInfo = ControlInfo.GetControlInfo(ctl.Name)
            If ctlInfo.Name = "lblRow" Then
                If ctlInfo.Index = ci.Index Then
                    CType(ctl, Label).Image = My.Resources.current_body_row
                Else
                    CType(ctl, Label).Image = Nothing
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' 矢印キーによるカーソル移動処理
    ''' </summary>
    Private Sub BodyCtrl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' All branches work on ActiveControl rather than sender and rely on its name following the
        ' name_index scheme; the Left and Right branches also require it to be a TextBox.
        Select Case e.KeyCode
            ''↑↓は行移動。以降同じ行のテキストボックスへ
            Case Keys.Up, Keys.Down
                Dim ctlinfo As ControlInfo = ControlInfo.GetControlInfo(ActiveControl.Name)
                Dim idx As Integer
                Select Case e.KeyCode
                    Case Keys.Up
                        ' Row movement wraps: Up from row 1 goes to BODY_MAXROW, and Down from
                        ' BODY_MAXROW goes to row 1, always in the same column.
                        If ctlinfo.Index = 1 Then
                            idx = BODY_MAXROW
                        Else
                            idx = ctlinfo.Index - 1
                        End If
                    Case Keys.Down
                        If ctlinfo.Index = BODY_MAXROW Then
                            idx = 1
                        Else
                            idx = ctlinfo.Index + 1
                        End If
                End Select
                FindBodyControl(Of Control)(ctlinfo.Name, idx).Focus()
            Case Keys.Right
                ''→はテキストボックスの末尾で有ればカラム移動
                Dim ctl As TextBox = CType(ActiveControl, TextBox)
                Dim ci As ControlInfo = ControlInfo.GetControlInfo(ctl.Name)
                ' The column changes only when the caret sits after the last character with
                ' nothing selected; otherwise the key just moves the caret inside the text.
                If ctl.SelectionLength <> 0 OrElse ctl.SelectionStart < ctl.Text.Length Then Exit Select
                ''移動先のカラムインデックスを取得
                Dim nextIdx As Integer
                ' Finds the current column in BODY_COLNAMES and steps to the next one on the same
                ' row, wrapping from the last column to the first. A name not in the list leaves
                ' nextIdx at 0, the first column.
                For i As Integer = 0 To BODY_COLNAMES.Length - 1
                    If BODY_COLNAMES(i) = ci.Name Then
                        If i = BODY_COLNAMES.Length - 1 Then
                            nextIdx = 0
                        Else
                            nextIdx = i + 1
                        End If
                        Exit For
                    End If
                Next
                ''カラムを移動
                FindBodyControl(Of Control)(BODY_COLNAMES(nextIdx), ci.Index).Focus()

            Case Keys.Left
                ''←はテキストボックス先頭ならばカラム移動
                Dim ctl As TextBox = CType(ActiveControl, TextBox)
                Dim ci As ControlInfo = ControlInfo.GetControlInfo(ctl.Name)
                ' Mirror of the Right case: it acts only with the caret at position 0 and no
                ' selection.
                If ctl.SelectionLength <> 0 OrElse ctl.SelectionStart <> 0 Then Exit Select
                ''移動先のカラムインデックスを取得
                Dim prevIdx As Integer
                ' Steps to the previous column, wrapping from the first to the last; an unlisted
                ' name leaves prevIdx at 0.
                For i As Integer = 0 To BODY_COLNAMES.Length - 1
                    If BODY_COLNAMES(i) = ci.Name Then
                        If i = 0 Then
                            prevIdx = BODY_COLNAMES.Length - 1
                        Else
                            prevIdx = i - 1
                        End If
                        Exit For
                    End If
                Next
                ''カラムを移動
                FindBodyControl(Of Control)(BODY_COLNAMES(prevIdx), ci.Index).Focus()

        End Select

    End Sub

#End Region

#Region "プライベートメソッド"


    ''' <summary>
    ''' 明細金額金額を取得し、金額テキストボックスにセットする。
    ''' </summary>
    ''' <param name="index">行インデックス</param>
    ''' <returns>成否</returns>
    ''' <remarks>エラー時はMSG表示</remarks>
    Private Function SetBodyCaclKingaku(ByVal index As Integer) As Boolean
        ' The nullable locals stay Nothing when a box is empty, and that decides below whether an
        ' amount can be computed.
        Dim dSuu As Decimal?, dTanka As Decimal?
        Dim txtSuu As CsControl.CsNumericTextBox = CType(pnlBody.Controls.Find(String.Format("txtSuu_{0}", index), False)(0), CsControl.CsNumericTextBox)
        If Not txtSuu.ValueIsNull Then
            dSuu = txtSuu.Value
        End If
        Dim txtTanka As CsControl.CsNumericTextBox = CType(pnlBody.Controls.Find(String.Format("txtTanka_{0}", index), False)(0), CsControl.CsNumericTextBox)
        If Not txtTanka.ValueIsNull Then
            dTanka = txtTanka.Value
        End If
        Dim txtKin As CsControl.CsNumericTextBox = CType(pnlBody.Controls.Find(String.Format("txtKin_{0}", index), False)(0), CsControl.CsNumericTextBox)
        ' Both quantity and unit price are needed, and if either is empty the amount is cleared.
        ' For quantity 3 and unit price 1250.5, the product 3751.5 goes to Marume with the amount
        ' rounding code and zero digits.
        If dSuu.HasValue AndAlso dTanka.HasValue Then
            Try
                txtKin.Value = Marume(dSuu.Value * dTanka.Value, _iKinMarumeKbn, 0)
            Catch err As OverflowException
                MsgBox.ShowExclamation(String.Format(MsgText.Default.InpErr_Overflow, "金額(単価×数量)", txtKin.MinimumValue.ToString("#,##0"), txtKin.MaximumValue.ToString("#,##0")))
                Return False
            Catch err As ArgumentOutOfRangeException
                MsgBox.ShowExclamation(String.Format(MsgText.Default.InpErr_Overflow, "金額(単価×数量)", txtKin.MinimumValue.ToString("#,##0"), txtKin.MaximumValue.ToString("#,##0")))
                Return False
            End Try
        Else
            txtKin.ValueIsNull = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' 明細金額合計を取得し、小計、消費税、合計を計算する。
    ''' </summary>
    ''' <returns>成否</returns>
    ''' <remarks>エラー時はMSG表示</remarks>
    Private Function SetTotalCalcKingaku() As Boolean
        Dim dGoKei As Decimal
        Dim bIsKinNull As Boolean = True
        ' Only numbered txtKin_N boxes count; heading and total boxes fail the IsBody or name
        ' check.
        For Each ctl As Control In pnlBody.Controls
            Dim ci As ControlInfo = ControlInfo.GetControlInfo(ctl.Name)
            If ci.IsBody Then
                If ci.Name = "txtKin" Then
                    Dim txtKin As CsControl.CsNumericTextBox = CType(ctl, CsControl.CsNumericTextBox)
                    If Not txtKin.ValueIsNull Then
                        dGoKei += txtKin.Value
                        bIsKinNull = False   ''全て未入力ならばTrueが残る
                    End If
                End If
            End If
        Next
        If bIsKinNull Then   ''全項目未入力ならば小計、消費税、総額もクリア
            txtShokei.ValueIsNull = True
            txtZei.ValueIsNull = True
            txtGokei.ValueIsNull = True
        Else
            Try
                ' For a tax code matching none of the cases, the boxes keep their old values while
                ' the label below is still rewritten.
                Select Case _iZeiKbn
                    ''非課税ならば小計金額合計がそのまま合計になる
                    Case Constant.ZeiKbn.Nashi.Cd
                        txtShokei.Value = dGoKei
                        txtZei.Value = Decimal.Zero
                        txtGokei.Value = dGoKei
                        ''内税ならば小計金額合計が合計になる
                    Case Constant.ZeiKbn.Uchi.Cd
                        txtShokei.Value = dGoKei
                        ' A tax-included sum already contains the tax, so the tax box is left
                        ' empty rather than set to zero.
                        txtZei.ValueIsNull = True
                        txtGokei.Value = dGoKei
                        ''外税ならば消費税を計算したのちそれらを合計した金額が合計になる
                    Case Constant.ZeiKbn.Soto.Cd
                        Dim zeikin As Decimal
                        ' The rate is a percentage. A sum of 10000 at rate 10 gives 1000 tax and a
                        ' total of 11000, while a sum of 1234 at rate 8 gives 98.72, which Marume
                        ' rounds with the tax rounding code.
                        zeikin = Marume(dGoKei * (_dZeiritu / 100), _iZeiMarumeKbn, 0)
                        txtShokei.Value = dGoKei
                        txtZei.Value = zeikin
                        txtGokei.Value = dGoKei + zeikin
                End Select
                ' The label repeats the formatted total text with a leading "\" and a trailing
                ' "-".
                lblGokei.Text = String.Format("\{0}-", txtGokei.Text)  ''合計ラベル
            Catch err As ArgumentOutOfRangeException
                MsgBox.ShowExclamation(String.Format(MsgText.Default.InpErr_Overflow, "金額の合計", txtShokei.MinimumValue.ToString("#,##0"), txtShokei.MaximumValue.ToString("#,##0")))
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Searches only the direct children of pnlBody for the exact name name_index. It returns
    ''' Nothing when none exists, and the cast fails if the control found is not a T.
    ''' </summary>
    Private Function FindBodyControl(Of T As Control)(name As String, index As Integer) As T
        Dim fnds As Control() = pnlBody.Controls.Find(name & "_" & index, False)
        If fnds.Length = 0 Then Return Nothing
        Return CType(fnds(0), T)
    End Function

    ''' <summary>
    ''' 適用種別に基づき金額を丸める
    ''' </summary>
    ''' <param name="dKin">丸める金額</param>
    ''' <param name="iMarumeKbn">丸めの種別</param>
    ''' <param name="iDigits">金額を丸める際の、小数点より右に出現する 0 の有効ケタ数</param>
    ''' <returns>丸めた金額</returns>
    Private Function Marume(dKin As Decimal, iMarumeKbn As Integer, iDigits As Integer) As Decimal
        ''計算完了した金額を丸めルールに応じて丸める
        Dim dRetKin As Decimal
        ' A code matching none of the three cases leaves dRetKin at its default of zero.
        Select Case iMarumeKbn
            Case Constant.MarumeKbn.Kiriage.Cd
                dRetKin = Tool.Number.ToRoundUp(dKin, iDigits)
            Case Constant.MarumeKbn.Kirisute.Cd
                dRetKin = Tool.Number.ToRoundDown(dKin, iDigits)
            Case Constant.MarumeKbn.Shishagonyu.Cd
                dRetKin = Tool.Number.ToRound(dKin, iDigits)
        End Select
        Return dRetKin
    End Function


    ''' <summary>
    ''' 税率の取得
    ''' </summary>
    Private Function GetZeiritu(dtTarget As Date) As Decimal
        ' Only the date part of dtTarget is compared, so a target on or after the change date gets
        ' the new rate and any earlier date gets the old one.
        If Setting.Instance.ZeiChangeDate > dtTarget.Date Then
            Return Setting.Instance.OldZeiritsu
        Else
            Return Setting.Instance.NewZeiritsu
        End If

    End Function

    ''' <summary>
    ''' 消費税ラベル文字列のセット
    ''' </summary>
    Private Sub SetZeiLabelStr()
        ' Writes into the heading box txtZei_m. For tax-excluded pricing the rate is formatted
        ' with "#,##0.##", so 8 shows as "8" and 10.5 as "10.5".
        Select Case _iZeiKbn
            Case Constant.ZeiKbn.Nashi.Cd
                txtZei_m.Text = "消費税（非）"
            Case Constant.ZeiKbn.Uchi.Cd
                txtZei_m.Text = "消費税（内）"
            Case Constant.ZeiKbn.Soto.Cd
                txtZei_m.Text = String.Format("消費税（{0}%）", _dZeiritu.ToString("#,##0.##"))
        End Select
    End Sub

    ''' <summary>
    ''' 税込金額から消費税を抜いた金額を計算します（内税の場合）
    ''' </summary>
    Public Function CalcKomiToNuki(dZeikomiKin As Decimal) As Decimal
        ' Takes the tax out of a tax-included amount. For 1100 at rate 10, 1100/1.1 = 1000, so the
        ' tax is 100 and the result is 1000. For 1000 at rate 8, the tax is 74.07…, which is
        ' rounded by the tax rounding code before subtraction, so a tax of 74 leaves 926.
        Dim dZei As Decimal = Marume((dZeikomiKin - (dZeikomiKin / (1 + _dZeiritu / 100))), _iZeiMarumeKbn, 0)
        Return dZeikomiKin - dZei
    End Function

    ''' <summary>
    ''' Swaps all six fields between rows idx1 and idx2. Both rows must exist, because every lookup
    ''' result is used without a Nothing check.
    ''' </summary>
    Private Sub RowChangeText(idx1 As Integer, idx2 As Integer)
        Dim txtNo As CsTextBox = FindBodyControl(Of CsTextBox)("txtNo", idx1)   ''番号
        Dim txtHinNm As CsTextBox = FindBodyControl(Of CsTextBox)("txtHinNm", idx1)   ''品名
        Dim txtTani As CsTextBox = FindBodyControl(Of CsTextBox)("txtTani", idx1)   ''単位
        Dim txtSuu As CsControl.CsNumericTextBox = FindBodyControl(Of CsNumericTextBox)("txtSuu", idx1)
        Dim txtTanka As CsControl.CsNumericTextBox = FindBodyControl(Of CsNumericTextBox)("txtTanka", idx1)
        Dim txtKin As CsControl.CsNumericTextBox = FindBodyControl(Of CsNumericTextBox)("txtKin", idx1)
        ''---------

        Dim txtNo_next As CsTextBox = FindBodyControl(Of CsTextBox)("txtNo", idx2)   ''番号
        Dim txtHinNm_next As CsTextBox = FindBodyControl(Of CsTextBox)("txtHinNm", idx2)   ''品名
        Dim txtTani_next As CsTextBox = FindBodyControl(Of CsTextBox)("txtTani", idx2)   ''単位
        Dim txtSuu_next As CsControl.CsNumericTextBox = FindBodyControl(Of CsNumericTextBox)("txtSuu", idx2)
        Dim txtTanka_next As CsControl.CsNumericTextBox = FindBodyControl(Of CsNumericTextBox)("txtTanka", idx2)
        Dim txtKin_next As CsControl.CsNumericTextBox = FindBodyControl(Of CsNumericTextBox)("txtKin", idx2)

        ''値の入れ替え
        Dim No As String = txtNo.Text
        Dim HinNm As String = txtHinNm.Text
        Dim Tani As String = txtTani.Text
        Dim Suu As Decimal = txtSuu.Value
        Dim Suu_ValueIsNull As Boolean = txtSuu.ValueIsNull
        Dim Tanka As Decimal = txtTanka.Value
        Dim Tanka_ValueIsNull As Boolean = txtTanka.ValueIsNull
        Dim Kin As Decimal = txtKin.Value
        Dim Kin_ValueIsNull As Boolean = txtKin.ValueIsNull

        ' Row idx1's values were saved above, so it can be overwritten from idx2 and the saved
        ' values then written into idx2.
        txtNo.Text = txtNo_next.Text
        txtHinNm.Text = txtHinNm_next.Text
        txtTani.Text = txtTani_next.Text
        ' For each numeric box, ValueIsNull is assigned after Value, so every field's null state
        ' moves together with its value.
        txtSuu.Value = txtSuu_next.Value
        txtSuu.ValueIsNull = txtSuu_next.ValueIsNull
        txtTanka.Value = txtTanka_next.Value
        txtTanka.ValueIsNull = txtTanka_next.ValueIsNull
        txtKin.Value = txtKin_next.Value
        txtKin.ValueIsNull = txtKin_next.ValueIsNull

        txtNo_next.Text = No
        txtHinNm_next.Text = HinNm
        txtTani_next.Text = Tani
        txtSuu_next.Value = Suu
        txtSuu_next.ValueIsNull = Suu_ValueIsNull
        txtTanka_next.Value = Tanka
        txtTanka_next.ValueIsNull = Tanka_ValueIsNull
        txtKin_next.Value = Kin
        txtKin_next.ValueIsNull = Kin_ValueIsNull

    End Sub
#End Region

End Class
