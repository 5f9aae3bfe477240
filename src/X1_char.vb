''' <summary>
''' Draws an 8×8 pixel tile into the bitmap shown in picDisp, built from three 16-hex-digit strings,
''' one for each of the red, green and blue channels. Each pair of digits is one row, and each bit
''' turns that channel fully on or off for one pixel. Digits come from typing or from clicking the
''' on-screen keypad image. Tf records which text box was entered last, so keypad clicks go to that
''' box. Clear and Save work on the same bitmap.
''' </summary>
Public Class X1_char

    Private Bm As Bitmap                        '描画先メモリ
    Private Gr As Graphics                      '描画オブジェクト
    ''' <summary>
    ''' Rectangle i is keypad digit i (0–F) and is filled from tenkey.txt when the form loads.
    ''' </summary>
    Private Tk(15) As Rectangle                 'Tenkeyエリア
    ''' <summary>
    ''' 0 = txtB, 1 = txtR, 2 = txtG. It starts as 0, so keypad clicks go to txtB until another box
    ''' is entered.
    ''' </summary>
    Private Tf As Integer = 0                   '描画対象ターゲット


    Private Sub X1_char_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As String
        Dim sr As IO.StreamReader
        Dim v() As String

        '//描画先メモリ(Bm)と描画オブジェクト(Gr)の生成
        With Me.picDisp
            Bm = New System.Drawing.Bitmap(.Width, .Height)
            .Image = Bm
            ' Gr draws onto the same bitmap that SetPixel writes, so Gr.Clear also wipes tiles
            ' that were already drawn.
            Gr = Graphics.FromImage(.Image)
        End With
        Gr.Clear(Color.White)

        '//Tenkeyの範囲データ読み込み
        sr = New IO.StreamReader("tenkey.txt")       '*** ファイル名 ***
        Try
            ' Each of the 16 lines must hold X,Y,Width,Height separated by commas. A missing line
            ' or field throws, and Finally still disposes the reader.
            For i As Integer = 0 To 15
                s = sr.ReadLine
                v = s.Split(","c)
                Tk(i).X = Integer.Parse(v(0))
                Tk(i).Y = Integer.Parse(v(1))
                Tk(i).Width = Integer.Parse(v(2))
                Tk(i).Height = Integer.Parse(v(3))
            Next
            sr.Close()
        Finally
            If sr IsNot Nothing Then sr.Dispose()
        End Try
    End Sub

    Private Sub btnConv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConv.Click

        '//3色の取得
        Dim r1 As String = txtR.Text
        Dim g1 As String = txtG.Text
        Dim b1 As String = txtB.Text
        '//座標の取得
        Dim x1 As Integer
        Dim y1 As Integer

        '//不正チェック
        If (r1.Length <> 16) Then Exit Sub
        ' Exactly 16 characters means 8 rows of 2 hex digits. Any other length draws nothing.
        If (g1.Length <> 16) Then Exit Sub
        If (b1.Length <> 16) Then Exit Sub

        '//座標の選択
        Dim str As String = ""
        ' Characters 6–7 of the checked button's name give the row digit, then the column digit,
        ' each multiplied by 8. For example, "23" places the tile at x=24, y=16. If no button is
        ' checked, the tile goes to 0,0.
        For Each ctrl As Control In Me.grpPos.Controls                          '*** 描画位置選択キー ***
            If CType(ctrl, RadioButton).Checked Then
                str = ctrl.Name.Substring(6, 2)
                x1 = Val(str.Substring(1, 1)) * 8
                y1 = Val(str.Substring(0, 1)) * 8
            End If
        Next

        '//処理本体
        Dim r, g, b As Integer          '色のビットパターン
        Dim r1z, g1z, b1z As Integer    '各文字の代表色の色
        Dim zz As Integer               '処理桁割り出し用変数
        For i As Integer = 0 To 7       '//8行分処理
            '//各色の取得
            r1z = Val("&H" & r1.Substring((i * 2), 2))
            ' Row i uses digits 2i and 2i+1. For example, "81" gives 129, which has bits 7 and 0
            ' set.
            g1z = Val("&H" & g1.Substring((i * 2), 2))
            b1z = Val("&H" & b1.Substring((i * 2), 2))
            ' Bit 7 is the leftmost pixel (x1) and bit 0 the rightmost (x1+7). So 129 lights the
            ' two edge pixels in that channel.
            For j As Integer = 7 To 0 Step -1
                '//色の判定
                zz = 2 ^ j
                r = IIf((r1z And zz) = zz, 255, 0)
                g = IIf((g1z And zz) = zz, 255, 0)
                b = IIf((b1z And zz) = zz, 255, 0)
                '//1ptの描画
                Bm.SetPixel((x1 + (7 - j)), y1 + i, Color.FromArgb(r, g, b))
            Next
        Next

        '//表示更新
        Me.picDisp.Refresh()
        Me.txtB.Focus()
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Gr.Clear(Color.White)
        Me.picDisp.Refresh()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Cancelling the dialog returns without saving.
        If Not (dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK) Then Exit Sub
        'ビットマップを保存する
        picDisp.Image.Save(dlgSave.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
    End Sub

    Private Sub TextBoxEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtR.Enter, txtG.Enter, txtB.Enter
        Dim ctrl As TextBox = DirectCast(sender, TextBox)

        '//コントロールを選択
        ctrl.SelectionStart = 0
        ' Selecting all the text lets the next keystroke replace the whole value.
        ctrl.SelectionLength = ctrl.Text.Length

        '//TF値のセット
        Select Case ctrl.Name.Substring(3, 1)
            Case ("B") : Tf = 0
            Case ("R") : Tf = 1
            Case ("G") : Tf = 2
        End Select
    End Sub

    Private Sub TextBoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB.KeyPress, txtG.KeyPress, txtR.KeyPress
        Select Case e.KeyChar
            Case "0"c To "9"c, "A"c To "F"c, ControlChars.Back
            ' Subtracting 32 turns lower-case a–f into upper case.
            Case "a"c To "f"c : e.KeyChar = Chr(Asc(e.KeyChar) - 32)
            ' The numeric keypad's / * - + Enter and . stand in for A–F, so a full value can be
            ' typed on the keypad alone.
            Case "/"c : e.KeyChar = "A"c
            Case "*"c : e.KeyChar = "B"c
            Case "-"c : e.KeyChar = "C"c
            Case "+"c : e.KeyChar = "D"c
            Case ControlChars.Cr : e.KeyChar = "E"c
            Case "."c : e.KeyChar = "F"c
            Case Else : e.Handled = True
        End Select
    End Sub

    Private Sub TextBoxKeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR.KeyUp, txtG.KeyUp, txtB.KeyUp
        Dim ctrl As TextBox = DirectCast(sender, TextBox)
        Select Case e.KeyCode
            ' Down moves B → R → G → Convert, and Up moves back G → R → B, matching the visual
            ' order.
            Case Keys.Down : If (ctrl Is txtB) Then txtR.Focus() Else If ctrl Is txtR Then txtG.Focus() Else btnConv.Focus()
            Case Keys.Up : If (ctrl Is txtG) Then txtR.Focus() Else If ctrl Is txtR Then txtB.Focus()
        End Select
    End Sub

    Private Sub picTenkey_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTenkey.MouseUp
        '//座標のチェック
        Dim ch As String = ""
        ' The first rectangle that contains the point wins. A click outside every rectangle leaves
        ' ch empty, so nothing is appended, but focus still returns to the box.
        For i As Integer = 0 To 15
            If Tk(i).Contains(e.Location) Then
                ch = i.ToString("X")
                Exit For
            End If
        Next

        '//文字列の終端に追加
        Select Case Tf
            Case 0
                ' Stopping at 16 characters matches the length btnConv requires.
                If (txtB.Text.Length < 16) Then
                    txtB.Text += ch
                End If
                txtB.Focus()
            Case 1
                If (txtR.Text.Length < 16) Then
                    txtR.Text += ch
                End If
                txtR.Focus()
            Case 2
                If (txtG.Text.Length < 16) Then
                    txtG.Text += ch
                End If
                txtG.Focus()
        End Select
    End Sub

End Class
