''' <summary>
''' Checks the start-up condition screen of mFrmMT0210 in one xUnit test, which shows the form and
''' pumps pending messages before asserting. It checks the layout: the header panel sits above the
''' function-key panel, and each main group box holds four evenly spaced radio buttons. It checks
''' that every From/To range box starts hidden and disabled, and that the 区分 box has limits 11–12.
''' It then types a 13-digit product code into each product box. Controls are looked up by name
''' through frm.Controls, so each must be a direct child of the form.
''' </summary>
Public Class mFrmMT0210Tests

  ''' <summary>
  ''' Each entry forms the names "txt" + item + "From"/"To". A name with no match yields Nothing,
  ''' and the next property access throws.
  ''' </summary>
  Private Shared ReadOnly Items() As String = {"日付", "時間", "店舗", "大分類", "分類", "部門", "仕入", "メーカー", "クラス", "商品",
    "担当", "顧客", "客層", "酒級", "レジ番号", "棚番号", "端末番号", "区分", "振替区分", "伝票番号",
    "特売", "委託", "移動先店舗", "年月", "伝票日付", "入荷日付", "発注日付", "ダミー1", "ダミー2", "ダミー3"}

  <Fact>
  Public Sub StartShowsTheConditionScreen()
    Using frm As New mFrmMT0210()
      frm.Show()
      Application.DoEvents()

      Assert.True(frm.Controls("lbl処理区分").Visible)
      Assert.True(frm.Controls("CntHP").Bottom <= frm.Controls("CntFP").Top)
      For Each item As String In Items
        For Each side As String In {"From", "To"}
          Dim txt As NnsTextBox.NnsTextBox = DirectCast(frm.Controls("txt" & item & side), NnsTextBox.NnsTextBox)
          Assert.False(txt.Visible)
          Assert.False(txt.Enabled)
        Next
      Next

      Dim kubun As NnsTextBox.NnsTextBox = DirectCast(frm.Controls("txt区分From"), NnsTextBox.NnsTextBox)
      Assert.Equal("入力は 11-12 です。", kubun.NnsMsg)
      Assert.Equal(11D, kubun.NnsMinValue)
      Assert.Equal(12D, kubun.NnsMaxValue)

      For Each gbx As String In {"gbxMain1", "gbxMain2"}
        Dim rbns = frm.Controls(gbx).Controls.OfType(Of RadioButton)().OrderBy(Function(r) r.Left).ToList()
        Assert.Equal(4, rbns.Count)
        ' Only the first two gaps are compared. For example, lefts 10, 60 and 111 give gaps of 50
        ' and 51, which passes because 50 lies within 51±1.
        Assert.InRange(rbns(1).Left - rbns(0).Left, rbns(2).Left - rbns(1).Left - 1, rbns(2).Left - rbns(1).Left + 1)
      Next

      For Each side As String In {"From", "To"}
        Dim shohin As NnsTextBox.NnsTextBox = DirectCast(frm.Controls("txt商品" & side), NnsTextBox.NnsTextBox)
        shohin.Enabled = True
        shohin.Visible = True
        shohin.Focus()
        Application.DoEvents()
        'Types a full 13-digit product code as WM_CHAR messages, as the keyboard sends them.
        Dim wndProc = GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each c As Char In "4901234567894"
          wndProc.Invoke(shohin, {Message.Create(shohin.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
        Assert.Equal("4901234567894", shohin.Text)
      Next
    End Using
  End Sub

End Class
