Option Explicit On 

Partial Public Class mFrmMT0210
  Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

  ''' <summary>
  ''' Builds the form. The base Form constructor runs first, then InitializeComponent creates and
  ''' configures the controls. Every WithEvents field below stays Nothing until that initialization
  ''' assigns it, so any code that touches these controls must run only after this call.
  ''' </summary>
  Public Sub New()
    ' Visual Basic requires an explicit MyBase.New to be the first statement of a constructor.
    ' This way the Form base is fully built before any child control is created or added.
    MyBase.New()

    'この呼び出しは Windows フォーム デザイナで必要です。
    InitializeComponent()

  End Sub

  ''' <summary>
  ''' Caption labels for the criteria rows. Every control field here is Friend WithEvents, so code
  ''' in the same assembly can reach it. Assigning a new instance to a field also moves any
  ''' Handles-bound event handlers onto that instance.
  ''' </summary>
  Friend WithEvents lbl時間 As System.Windows.Forms.Label
  Friend WithEvents lbl店舗 As System.Windows.Forms.Label
  Friend WithEvents lbl大分類 As System.Windows.Forms.Label
  Friend WithEvents lbl分類 As System.Windows.Forms.Label
  Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
  Friend WithEvents lblMemo1 As System.Windows.Forms.Label
  Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
  Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
  ''' <summary>
  ''' Each criterion is built from a family of controls that share one name stem: a caption label,
  ''' From and To text boxes, a separator label ending in から, NmFrom and NmTo name labels, a Note
  ''' label, and From and To combo boxes. Each control's designer Name is set to exactly its field
  ''' name, for example "lbl棚番号NmFrom". Renaming a stem therefore means renaming every member of its
  ''' family consistently.
  ''' </summary>
  Friend WithEvents txt分類From As NnsTextBox.NnsTextBox
  Friend WithEvents txt大分類From As NnsTextBox.NnsTextBox
  Friend WithEvents txt店舗From As NnsTextBox.NnsTextBox
  Friend WithEvents txt時間From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl部門 As System.Windows.Forms.Label
  Friend WithEvents txt部門From As NnsTextBox.NnsTextBox
  Friend WithEvents txt日付From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl日付 As System.Windows.Forms.Label
  Friend WithEvents lbl仕入 As System.Windows.Forms.Label
  Friend WithEvents lblメーカー As System.Windows.Forms.Label
  Friend WithEvents lblクラス As System.Windows.Forms.Label
  Friend WithEvents lbl商品 As System.Windows.Forms.Label
  Friend WithEvents lbl担当 As System.Windows.Forms.Label
  Friend WithEvents lbl顧客 As System.Windows.Forms.Label
  Friend WithEvents lbl客層 As System.Windows.Forms.Label
  Friend WithEvents lbl酒級 As System.Windows.Forms.Label
  Friend WithEvents lbl棚番号 As System.Windows.Forms.Label
  Friend WithEvents lbl端末番号 As System.Windows.Forms.Label
  ''' <summary>
  ''' The From and To text boxes are NnsTextBox controls. Their input rules come from Nns properties
  ''' such as NnsMode, NnsFormat, NnsMinValue, NnsMaxValue and NnsMaxByte, not from ordinary TextBox
  ''' settings alone.
  ''' </summary>
  Friend WithEvents txt仕入From As NnsTextBox.NnsTextBox
  Friend WithEvents txtメーカーFrom As NnsTextBox.NnsTextBox
  Friend WithEvents txtクラスFrom As NnsTextBox.NnsTextBox
  Friend WithEvents txt商品From As NnsTextBox.NnsTextBox
  Friend WithEvents txt商品To As NnsTextBox.NnsTextBox
  Friend WithEvents txtクラスTo As NnsTextBox.NnsTextBox
  Friend WithEvents txtメーカーTo As NnsTextBox.NnsTextBox
  Friend WithEvents txt仕入To As NnsTextBox.NnsTextBox
  Friend WithEvents txt日付To As NnsTextBox.NnsTextBox
  Friend WithEvents txt部門To As NnsTextBox.NnsTextBox
  Friend WithEvents txt分類To As NnsTextBox.NnsTextBox
  Friend WithEvents txt大分類To As NnsTextBox.NnsTextBox
  Friend WithEvents txt店舗To As NnsTextBox.NnsTextBox
  Friend WithEvents txt時間To As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' Separator labels placed between a From box and a To box. Those configured here show "～",
  ''' measure 30 by 28 at x = 394 with a sunken border, and start hidden and disabled like the rest
  ''' of their row.
  ''' </summary>
  Friend WithEvents lbl商品から As System.Windows.Forms.Label
  Friend WithEvents lblクラスから As System.Windows.Forms.Label
  Friend WithEvents lblメーカーから As System.Windows.Forms.Label
  Friend WithEvents lbl仕入から As System.Windows.Forms.Label
  Friend WithEvents lbl日付から As System.Windows.Forms.Label
  Friend WithEvents lbl部門から As System.Windows.Forms.Label
  Friend WithEvents lbl分類から As System.Windows.Forms.Label
  Friend WithEvents lbl大分類から As System.Windows.Forms.Label
  Friend WithEvents lbl店舗から As System.Windows.Forms.Label
  Friend WithEvents lbl時間から As System.Windows.Forms.Label
  Friend WithEvents lbl担当から As System.Windows.Forms.Label
  Friend WithEvents txt担当To As NnsTextBox.NnsTextBox
  Friend WithEvents txt担当From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl顧客から As System.Windows.Forms.Label
  Friend WithEvents txt顧客To As NnsTextBox.NnsTextBox
  Friend WithEvents txt顧客From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl客層から As System.Windows.Forms.Label
  Friend WithEvents txt客層To As NnsTextBox.NnsTextBox
  Friend WithEvents txt客層From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl酒級から As System.Windows.Forms.Label
  Friend WithEvents txt酒級To As NnsTextBox.NnsTextBox
  Friend WithEvents txt酒級From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl棚番号から As System.Windows.Forms.Label
  Friend WithEvents txt棚番号To As NnsTextBox.NnsTextBox
  Friend WithEvents txt棚番号From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl端末番号から As System.Windows.Forms.Label
  Friend WithEvents txt端末番号To As NnsTextBox.NnsTextBox
  Friend WithEvents txt端末番号From As NnsTextBox.NnsTextBox
  Friend WithEvents lblレジ番号から As System.Windows.Forms.Label
  Friend WithEvents txtレジ番号To As NnsTextBox.NnsTextBox
  Friend WithEvents txtレジ番号From As NnsTextBox.NnsTextBox
  Friend WithEvents lblレジ番号 As System.Windows.Forms.Label
  Friend WithEvents lbl区分から As System.Windows.Forms.Label
  Friend WithEvents txt区分To As NnsTextBox.NnsTextBox
  Friend WithEvents txt区分From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl区分 As System.Windows.Forms.Label
  Friend WithEvents lbl振替区分から As System.Windows.Forms.Label
  Friend WithEvents txt振替区分To As NnsTextBox.NnsTextBox
  Friend WithEvents txt振替区分From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl振替区分 As System.Windows.Forms.Label
  Friend WithEvents lbl伝票番号から As System.Windows.Forms.Label
  Friend WithEvents txt伝票番号To As NnsTextBox.NnsTextBox
  Friend WithEvents txt伝票番号From As NnsTextBox.NnsTextBox
  Friend WithEvents lbl伝票番号 As System.Windows.Forms.Label
  ''' <summary>
  ''' Read-only name labels beside the range boxes. In the settings shown, every NmFrom label sits
  ''' at (203, 576) and every NmTo label at (738, 576). All are 202 by 28 with a pale cyan
  ''' background (RGB 192, 255, 255). Because many share one position, showing more than one at a
  ''' location would stack them, so display code has to move or reveal them selectively.
  ''' AutoEllipsis ends a name too long for the width with an ellipsis.
  ''' </summary>
  Friend WithEvents lbl日付NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl時間NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl店舗NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl大分類NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl分類NmFrom As System.Windows.Forms.Label
  Friend WithEvents lblメーカーNmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl仕入NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl部門NmFrom As System.Windows.Forms.Label
  Friend WithEvents lblクラスNmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl商品NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl商品NmTo As System.Windows.Forms.Label
  Friend WithEvents lblクラスNmTo As System.Windows.Forms.Label
  Friend WithEvents lblメーカーNmTo As System.Windows.Forms.Label
  Friend WithEvents lbl仕入NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl部門NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl分類NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl大分類NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl店舗NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl時間NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl日付NmTo As System.Windows.Forms.Label
  ''' <summary>
  ''' Note labels. Those configured here are transparent, 730 by 15 at (413, 576), with Text "note",
  ''' and start hidden and disabled.
  ''' </summary>
  Friend WithEvents lbl日付Note As System.Windows.Forms.Label
  Friend WithEvents lbl時間Note As System.Windows.Forms.Label
  Friend WithEvents lbl店舗Note As System.Windows.Forms.Label
  Friend WithEvents lbl大分類Note As System.Windows.Forms.Label
  Friend WithEvents lbl分類Note As System.Windows.Forms.Label
  Friend WithEvents lbl部門Note As System.Windows.Forms.Label
  Friend WithEvents lbl仕入Note As System.Windows.Forms.Label
  Friend WithEvents lblメーカーNote As System.Windows.Forms.Label
  Friend WithEvents lblクラスNote As System.Windows.Forms.Label
  Friend WithEvents lbl商品Note As System.Windows.Forms.Label
  Friend WithEvents lbl伝票番号NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl振替区分NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl区分NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl端末番号NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl棚番号NmFrom As System.Windows.Forms.Label
  Friend WithEvents lblレジ番号NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl酒級NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl客層NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl顧客NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl担当NmFrom As System.Windows.Forms.Label
  ''' <summary>
  ''' TabIndex on these labels runs 188 to 197 for the To names and 178 to 183 for the From names
  ''' shown. A Label is not a tab stop itself; its TabIndex only decides which control receives
  ''' focus when its mnemonic is used.
  ''' </summary>
  Friend WithEvents lbl伝票番号NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl振替区分NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl区分NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl端末番号NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl棚番号NmTo As System.Windows.Forms.Label
  Friend WithEvents lblレジ番号NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl酒級NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl客層NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl顧客NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl担当NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl担当Note As System.Windows.Forms.Label
  Friend WithEvents lbl顧客Note As System.Windows.Forms.Label
  Friend WithEvents lbl客層Note As System.Windows.Forms.Label
  Friend WithEvents lbl酒級Note As System.Windows.Forms.Label
  Friend WithEvents lblレジ番号Note As System.Windows.Forms.Label
  Friend WithEvents lbl棚番号Note As System.Windows.Forms.Label
  Friend WithEvents lbl端末番号Note As System.Windows.Forms.Label
  Friend WithEvents lbl区分Note As System.Windows.Forms.Label
  Friend WithEvents lbl振替区分Note As System.Windows.Forms.Label
  Friend WithEvents lbl伝票番号Note As System.Windows.Forms.Label
  ''' <summary>
  ''' Caption labels for the ten criteria that follow 伝票番号. They use bold 15.75-point text, are
  ''' right-aligned and 150 by 28, and sit at x = 12 for 特売 and 委託 and x = 27 for the rest. All
  ''' start hidden and disabled.
  ''' </summary>
  Friend WithEvents lbl特売 As System.Windows.Forms.Label
  Friend WithEvents lbl委託 As System.Windows.Forms.Label
  Friend WithEvents lbl移動先店舗 As System.Windows.Forms.Label
  Friend WithEvents lbl年月 As System.Windows.Forms.Label
  Friend WithEvents lbl伝票日付 As System.Windows.Forms.Label
  Friend WithEvents lbl入荷日付 As System.Windows.Forms.Label
  Friend WithEvents lbl発注日付 As System.Windows.Forms.Label
  Friend WithEvents lblダミー1 As System.Windows.Forms.Label
  Friend WithEvents lblダミー2 As System.Windows.Forms.Label
  Friend WithEvents lblダミー3 As System.Windows.Forms.Label
  ''' <summary>
  ''' One-digit integer box. MaxLength and NnsMaxByte are both 1, and NnsMinValue 0 with NnsMaxValue
  ''' 1 bound the value, which NnsMsg repeats. Tag is "41". The From boxes in this block take odd
  ''' tags rising by two: 41, 43, 45 and so on up to 59 for txtダミー3From.
  ''' </summary>
  Friend WithEvents txt特売From As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' Same 0 to 1 bounds as 特売, but NnsOnlyChar is "0,1" and the message lists the two values
  ''' instead of a range.
  ''' </summary>
  Friend WithEvents txt委託From As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' Integer box of up to five characters with bounds 0 to 99999 and NnsFormat "####0". Tag is
  ''' "45".
  ''' </summary>
  Friend WithEvents txt移動先店舗From As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' Year-month mode with NnsFormat "0000/00". MaxLength and NnsMaxByte are 8, and NnsMaxValue is
  ''' 99999999. Tag is "47".
  ''' </summary>
  Friend WithEvents txt年月From As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' The 伝票日付, 入荷日付 and 発注日付 From boxes use 西暦 mode with NnsFormat "0000/00/00" and centred text,
  ''' and carry Tags 49, 51 and 53. They share one set of bounds, and NnsMaxByte is 13.
  ''' </summary>
  Friend WithEvents txt伝票日付From As NnsTextBox.NnsTextBox
  Friend WithEvents txt入荷日付From As NnsTextBox.NnsTextBox
  Friend WithEvents txt発注日付From As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' txtダミー1From matches the date boxes' format, bounds and 西暦 mode but aligns its text right.
  ''' txtダミー2From and txtダミー3From keep the same format and bounds but use 整数 mode.
  ''' </summary>
  Friend WithEvents txtダミー1From As NnsTextBox.NnsTextBox
  Friend WithEvents txtダミー2From As NnsTextBox.NnsTextBox
  Friend WithEvents txtダミー3From As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' From-to separators for the later criteria. Their y positions differ slightly (569, 570, 572),
  ''' so each lines up with its own row's text box rather than with one shared baseline.
  ''' </summary>
  Friend WithEvents lbl特売から As System.Windows.Forms.Label
  Friend WithEvents lbl年月から As System.Windows.Forms.Label
  Friend WithEvents lbl委託から As System.Windows.Forms.Label
  Friend WithEvents lbl移動先店舗から As System.Windows.Forms.Label
  Friend WithEvents lbl伝票日付から As System.Windows.Forms.Label
  Friend WithEvents lbl入荷日付から As System.Windows.Forms.Label
  Friend WithEvents lbl発注日付から As System.Windows.Forms.Label
  Friend WithEvents lblダミー1から As System.Windows.Forms.Label
  Friend WithEvents lblダミー2から As System.Windows.Forms.Label
  Friend WithEvents lblダミー3から As System.Windows.Forms.Label
  ''' <summary>
  ''' To-side boxes for the same ten criteria. Each one pairs with the From box of the same stem, so
  ''' the two boxes together bound one range.
  ''' </summary>
  Friend WithEvents txt特売To As NnsTextBox.NnsTextBox
  Friend WithEvents txt委託To As NnsTextBox.NnsTextBox
  Friend WithEvents txt移動先店舗To As NnsTextBox.NnsTextBox
  Friend WithEvents txt年月To As NnsTextBox.NnsTextBox
  Friend WithEvents txt伝票日付To As NnsTextBox.NnsTextBox
  Friend WithEvents txt入荷日付To As NnsTextBox.NnsTextBox
  Friend WithEvents txt発注日付To As NnsTextBox.NnsTextBox
  Friend WithEvents txtダミー1To As NnsTextBox.NnsTextBox
  Friend WithEvents txtダミー2To As NnsTextBox.NnsTextBox
  Friend WithEvents txtダミー3To As NnsTextBox.NnsTextBox
  ''' <summary>
  ''' Name labels for the later criteria, following the same NmFrom and NmTo pattern as the earlier
  ''' rows.
  ''' </summary>
  Friend WithEvents lbl特売NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl委託NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl移動先店舗NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl年月NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl伝票日付NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl入荷日付NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl発注日付NmFrom As System.Windows.Forms.Label
  Friend WithEvents lblダミー1NmFrom As System.Windows.Forms.Label
  Friend WithEvents lblダミー2NmFrom As System.Windows.Forms.Label
  Friend WithEvents lblダミー3NmFrom As System.Windows.Forms.Label
  Friend WithEvents lbl特売NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl委託NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl移動先店舗NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl年月NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl伝票日付NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl入荷日付NmTo As System.Windows.Forms.Label
  Friend WithEvents lbl発注日付NmTo As System.Windows.Forms.Label
  Friend WithEvents lblダミー1NmTo As System.Windows.Forms.Label
  Friend WithEvents lblダミー2NmTo As System.Windows.Forms.Label
  Friend WithEvents lblダミー3NmTo As System.Windows.Forms.Label
  ''' <summary>
  ''' Note labels for the later criteria, one per stem, alongside the From and To name labels.
  ''' </summary>
  Friend WithEvents lbl特売Note As System.Windows.Forms.Label
  Friend WithEvents lbl委託Note As System.Windows.Forms.Label
  Friend WithEvents lbl移動先店舗Note As System.Windows.Forms.Label
  Friend WithEvents lbl年月Note As System.Windows.Forms.Label
  Friend WithEvents lbl伝票日付Note As System.Windows.Forms.Label
  Friend WithEvents lbl入荷日付Note As System.Windows.Forms.Label
  Friend WithEvents lbl発注日付Note As System.Windows.Forms.Label
  Friend WithEvents lblダミー1Note As System.Windows.Forms.Label
  Friend WithEvents lblダミー2Note As System.Windows.Forms.Label
  Friend WithEvents lblダミー3Note As System.Windows.Forms.Label
  ''' <summary>
  ''' Radio buttons clear each other only among siblings in the same container. The group box that
  ''' parents each rbn therefore decides which buttons are mutually exclusive. The _1 and _2
  ''' suffixes match gbxMain1 and gbxMain2 by name only.
  ''' </summary>
  Friend WithEvents gbxMain1 As System.Windows.Forms.GroupBox
  Friend WithEvents rbn4_1 As System.Windows.Forms.RadioButton
  Friend WithEvents rbn3_1 As System.Windows.Forms.RadioButton
  Friend WithEvents rbn2_1 As System.Windows.Forms.RadioButton
  Friend WithEvents rbn1_1 As System.Windows.Forms.RadioButton
  Friend WithEvents gbxMain2 As System.Windows.Forms.GroupBox
  Friend WithEvents rbn4_2 As System.Windows.Forms.RadioButton
  Friend WithEvents rbn3_2 As System.Windows.Forms.RadioButton
  Friend WithEvents rbn2_2 As System.Windows.Forms.RadioButton
  Friend WithEvents rbn1_2 As System.Windows.Forms.RadioButton
  ''' <summary>
  ''' One MonthCalendar per range end, named From and To like the text boxes.
  ''' </summary>
  Friend WithEvents mclMCalenderFrom As System.Windows.Forms.MonthCalendar
  Friend WithEvents mclMCalenderTo As System.Windows.Forms.MonthCalendar
  ''' <summary>
  ''' Combo boxes for the From end, one per criterion stem, declared in no particular stem order.
  ''' Each shares its stem with a txt box and the label family, so keep every family complete when
  ''' adding or removing a criterion.
  ''' </summary>
  Friend WithEvents cbo移動先店舗From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo特売From As System.Windows.Forms.ComboBox
  Friend WithEvents cboレジ番号From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo顧客From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo担当From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo商品From As System.Windows.Forms.ComboBox
  Friend WithEvents cboクラスFrom As System.Windows.Forms.ComboBox
  Friend WithEvents cboメーカーFrom As System.Windows.Forms.ComboBox
  Friend WithEvents cbo仕入From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo部門From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo分類From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo大分類From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo店舗From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo年月From As System.Windows.Forms.ComboBox
  Friend WithEvents cboダミー3From As System.Windows.Forms.ComboBox
  Friend WithEvents cboダミー2From As System.Windows.Forms.ComboBox
  Friend WithEvents cboダミー1From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo発注日付From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo入荷日付From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo伝票日付From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo委託From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo伝票番号From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo振替区分From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo区分From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo端末番号From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo棚番号From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo酒級From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo客層From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo時間From As System.Windows.Forms.ComboBox
  Friend WithEvents cbo日付From As System.Windows.Forms.ComboBox
  ''' <summary>
  ''' Combo boxes for the To end, mirroring the From set stem for stem. A From and To combo box with
  ''' the same stem describe the two ends of one criterion's range.
  ''' </summary>
  Friend WithEvents cbo年月To As System.Windows.Forms.ComboBox
  Friend WithEvents cboダミー3To As System.Windows.Forms.ComboBox
  Friend WithEvents cboダミー2To As System.Windows.Forms.ComboBox
  Friend WithEvents cboダミー1To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo発注日付To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo入荷日付To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo伝票日付To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo委託To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo伝票番号To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo振替区分To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo区分To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo端末番号To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo棚番号To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo酒級To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo客層To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo時間To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo日付To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo移動先店舗To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo特売To As System.Windows.Forms.ComboBox
  Friend WithEvents cboレジ番号To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo顧客To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo担当To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo商品To As System.Windows.Forms.ComboBox
  Friend WithEvents cboクラスTo As System.Windows.Forms.ComboBox
  Friend WithEvents cboメーカーTo As System.Windows.Forms.ComboBox
  Friend WithEvents cbo仕入To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo部門To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo分類To As System.Windows.Forms.ComboBox
  Friend WithEvents cbo大分類To As System.Windows.Forms.ComboBox
  ''' <summary>
  ''' Last of the To combo boxes. Together with cbo店舗From it completes the 店舗 family alongside
  ''' txt店舗From, txt店舗To, lbl店舗, lbl店舗から, lbl店舗NmFrom, lbl店舗NmTo and lbl店舗Note.
  ''' </summary>
  Friend WithEvents cbo店舗To As System.Windows.Forms.ComboBox

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
    '
    'lbl棚番号NmFrom
    '
    Me.lbl棚番号NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl棚番号NmFrom.Location = New System.Drawing.Point(203, 576)
    Me.lbl棚番号NmFrom.Name = "lbl棚番号NmFrom"
    Me.lbl棚番号NmFrom.Size = New System.Drawing.Size(202, 28)
    Me.lbl棚番号NmFrom.TabIndex = 183
    Me.lbl棚番号NmFrom.Text = "test1"
    Me.lbl棚番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl棚番号NmFrom.Visible = False
    '
    'lblレジ番号NmFrom
    '
    Me.lblレジ番号NmFrom.AutoEllipsis = True
    Me.lblレジ番号NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lblレジ番号NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblレジ番号NmFrom.Enabled = False
    Me.lblレジ番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblレジ番号NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblレジ番号NmFrom.Location = New System.Drawing.Point(203, 576)
    Me.lblレジ番号NmFrom.Name = "lblレジ番号NmFrom"
    Me.lblレジ番号NmFrom.Size = New System.Drawing.Size(202, 28)
    Me.lblレジ番号NmFrom.TabIndex = 182
    Me.lblレジ番号NmFrom.Text = "test1"
    Me.lblレジ番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblレジ番号NmFrom.Visible = False
    '
    'lbl酒級NmFrom
    '
    Me.lbl酒級NmFrom.AutoEllipsis = True
    Me.lbl酒級NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl酒級NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl酒級NmFrom.Enabled = False
    Me.lbl酒級NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl酒級NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl酒級NmFrom.Location = New System.Drawing.Point(203, 576)
    Me.lbl酒級NmFrom.Name = "lbl酒級NmFrom"
    Me.lbl酒級NmFrom.Size = New System.Drawing.Size(202, 28)
    Me.lbl酒級NmFrom.TabIndex = 181
    Me.lbl酒級NmFrom.Text = "test1"
    Me.lbl酒級NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl酒級NmFrom.Visible = False
    '
    'lbl客層NmFrom
    '
    Me.lbl客層NmFrom.AutoEllipsis = True
    Me.lbl客層NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl客層NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl客層NmFrom.Enabled = False
    Me.lbl客層NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl客層NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl客層NmFrom.Location = New System.Drawing.Point(203, 576)
    Me.lbl客層NmFrom.Name = "lbl客層NmFrom"
    Me.lbl客層NmFrom.Size = New System.Drawing.Size(202, 28)
    Me.lbl客層NmFrom.TabIndex = 180
    Me.lbl客層NmFrom.Text = "test1"
    Me.lbl客層NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl客層NmFrom.Visible = False
    '
    'lbl顧客NmFrom
    '
    Me.lbl顧客NmFrom.AutoEllipsis = True
    Me.lbl顧客NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl顧客NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl顧客NmFrom.Enabled = False
    Me.lbl顧客NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl顧客NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl顧客NmFrom.Location = New System.Drawing.Point(203, 576)
    Me.lbl顧客NmFrom.Name = "lbl顧客NmFrom"
    Me.lbl顧客NmFrom.Size = New System.Drawing.Size(202, 28)
    Me.lbl顧客NmFrom.TabIndex = 179
    Me.lbl顧客NmFrom.Text = "test1"
    Me.lbl顧客NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl顧客NmFrom.Visible = False
    '
    'lbl担当NmFrom
    '
    Me.lbl担当NmFrom.AutoEllipsis = True
    Me.lbl担当NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl担当NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl担当NmFrom.Enabled = False
    Me.lbl担当NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl担当NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl担当NmFrom.Location = New System.Drawing.Point(203, 576)
    Me.lbl担当NmFrom.Name = "lbl担当NmFrom"
    Me.lbl担当NmFrom.Size = New System.Drawing.Size(202, 28)
    Me.lbl担当NmFrom.TabIndex = 178
    Me.lbl担当NmFrom.Text = "test1"
    Me.lbl担当NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl担当NmFrom.Visible = False
    '
    'lbl伝票番号NmTo
    '
    Me.lbl伝票番号NmTo.AutoEllipsis = True
    Me.lbl伝票番号NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl伝票番号NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl伝票番号NmTo.Enabled = False
    Me.lbl伝票番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl伝票番号NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl伝票番号NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl伝票番号NmTo.Name = "lbl伝票番号NmTo"
    Me.lbl伝票番号NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl伝票番号NmTo.TabIndex = 197
    Me.lbl伝票番号NmTo.Text = "test1"
    Me.lbl伝票番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl伝票番号NmTo.Visible = False
    '
    'lbl振替区分NmTo
    '
    Me.lbl振替区分NmTo.AutoEllipsis = True
    Me.lbl振替区分NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl振替区分NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl振替区分NmTo.Enabled = False
    Me.lbl振替区分NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl振替区分NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl振替区分NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl振替区分NmTo.Name = "lbl振替区分NmTo"
    Me.lbl振替区分NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl振替区分NmTo.TabIndex = 196
    Me.lbl振替区分NmTo.Text = "test1"
    Me.lbl振替区分NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl振替区分NmTo.Visible = False
    '
    'lbl区分NmTo
    '
    Me.lbl区分NmTo.AutoEllipsis = True
    Me.lbl区分NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl区分NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl区分NmTo.Enabled = False
    Me.lbl区分NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl区分NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl区分NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl区分NmTo.Name = "lbl区分NmTo"
    Me.lbl区分NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl区分NmTo.TabIndex = 195
    Me.lbl区分NmTo.Text = "test1"
    Me.lbl区分NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl区分NmTo.Visible = False
    '
    'lbl端末番号NmTo
    '
    Me.lbl端末番号NmTo.AutoEllipsis = True
    Me.lbl端末番号NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl端末番号NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl端末番号NmTo.Enabled = False
    Me.lbl端末番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl端末番号NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl端末番号NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl端末番号NmTo.Name = "lbl端末番号NmTo"
    Me.lbl端末番号NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl端末番号NmTo.TabIndex = 194
    Me.lbl端末番号NmTo.Text = "test1"
    Me.lbl端末番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl端末番号NmTo.Visible = False
    '
    'lbl棚番号NmTo
    '
    Me.lbl棚番号NmTo.AutoEllipsis = True
    Me.lbl棚番号NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl棚番号NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl棚番号NmTo.Enabled = False
    Me.lbl棚番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl棚番号NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl棚番号NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl棚番号NmTo.Name = "lbl棚番号NmTo"
    Me.lbl棚番号NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl棚番号NmTo.TabIndex = 193
    Me.lbl棚番号NmTo.Text = "test1"
    Me.lbl棚番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl棚番号NmTo.Visible = False
    '
    'lblレジ番号NmTo
    '
    Me.lblレジ番号NmTo.AutoEllipsis = True
    Me.lblレジ番号NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lblレジ番号NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblレジ番号NmTo.Enabled = False
    Me.lblレジ番号NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblレジ番号NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblレジ番号NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lblレジ番号NmTo.Name = "lblレジ番号NmTo"
    Me.lblレジ番号NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lblレジ番号NmTo.TabIndex = 192
    Me.lblレジ番号NmTo.Text = "test1"
    Me.lblレジ番号NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblレジ番号NmTo.Visible = False
    '
    'lbl酒級NmTo
    '
    Me.lbl酒級NmTo.AutoEllipsis = True
    Me.lbl酒級NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl酒級NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl酒級NmTo.Enabled = False
    Me.lbl酒級NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl酒級NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl酒級NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl酒級NmTo.Name = "lbl酒級NmTo"
    Me.lbl酒級NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl酒級NmTo.TabIndex = 191
    Me.lbl酒級NmTo.Text = "test1"
    Me.lbl酒級NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl酒級NmTo.Visible = False
    '
    'lbl客層NmTo
    '
    Me.lbl客層NmTo.AutoEllipsis = True
    Me.lbl客層NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl客層NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl客層NmTo.Enabled = False
    Me.lbl客層NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl客層NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl客層NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl客層NmTo.Name = "lbl客層NmTo"
    Me.lbl客層NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl客層NmTo.TabIndex = 190
    Me.lbl客層NmTo.Text = "test1"
    Me.lbl客層NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl客層NmTo.Visible = False
    '
    'lbl顧客NmTo
    '
    Me.lbl顧客NmTo.AutoEllipsis = True
    Me.lbl顧客NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl顧客NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl顧客NmTo.Enabled = False
    Me.lbl顧客NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl顧客NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl顧客NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl顧客NmTo.Name = "lbl顧客NmTo"
    Me.lbl顧客NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl顧客NmTo.TabIndex = 189
    Me.lbl顧客NmTo.Text = "test1"
    Me.lbl顧客NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl顧客NmTo.Visible = False
    '
    'lbl担当NmTo
    '
    Me.lbl担当NmTo.AutoEllipsis = True
    Me.lbl担当NmTo.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
    Me.lbl担当NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl担当NmTo.Enabled = False
    Me.lbl担当NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl担当NmTo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbl担当NmTo.Location = New System.Drawing.Point(738, 576)
    Me.lbl担当NmTo.Name = "lbl担当NmTo"
    Me.lbl担当NmTo.Size = New System.Drawing.Size(202, 28)
    Me.lbl担当NmTo.TabIndex = 188
    Me.lbl担当NmTo.Text = "test1"
    Me.lbl担当NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl担当NmTo.Visible = False
    '
    'lbl担当Note
    '
    Me.lbl担当Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl担当Note.Enabled = False
    Me.lbl担当Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl担当Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl担当Note.Name = "lbl担当Note"
    Me.lbl担当Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl担当Note.TabIndex = 198
    Me.lbl担当Note.Text = "note"
    Me.lbl担当Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl担当Note.Visible = False
    '
    'lbl顧客Note
    '
    Me.lbl顧客Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl顧客Note.Enabled = False
    Me.lbl顧客Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl顧客Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl顧客Note.Name = "lbl顧客Note"
    Me.lbl顧客Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl顧客Note.TabIndex = 199
    Me.lbl顧客Note.Text = "note"
    Me.lbl顧客Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl顧客Note.Visible = False
    '
    'lbl客層Note
    '
    Me.lbl客層Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl客層Note.Enabled = False
    Me.lbl客層Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl客層Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl客層Note.Name = "lbl客層Note"
    Me.lbl客層Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl客層Note.TabIndex = 200
    Me.lbl客層Note.Text = "note"
    Me.lbl客層Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl客層Note.Visible = False
    '
    'lbl酒級Note
    '
    Me.lbl酒級Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl酒級Note.Enabled = False
    Me.lbl酒級Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl酒級Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl酒級Note.Name = "lbl酒級Note"
    Me.lbl酒級Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl酒級Note.TabIndex = 201
    Me.lbl酒級Note.Text = "note"
    Me.lbl酒級Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl酒級Note.Visible = False
    '
    'lblレジ番号Note
    '
    Me.lblレジ番号Note.BackColor = System.Drawing.Color.Transparent
    Me.lblレジ番号Note.Enabled = False
    Me.lblレジ番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblレジ番号Note.Location = New System.Drawing.Point(413, 576)
    Me.lblレジ番号Note.Name = "lblレジ番号Note"
    Me.lblレジ番号Note.Size = New System.Drawing.Size(730, 15)
    Me.lblレジ番号Note.TabIndex = 202
    Me.lblレジ番号Note.Text = "note"
    Me.lblレジ番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblレジ番号Note.Visible = False
    '
    'lbl棚番号Note
    '
    Me.lbl棚番号Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl棚番号Note.Enabled = False
    Me.lbl棚番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl棚番号Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl棚番号Note.Name = "lbl棚番号Note"
    Me.lbl棚番号Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl棚番号Note.TabIndex = 203
    Me.lbl棚番号Note.Text = "note"
    Me.lbl棚番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl棚番号Note.Visible = False
    '
    'lbl端末番号Note
    '
    Me.lbl端末番号Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl端末番号Note.Enabled = False
    Me.lbl端末番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl端末番号Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl端末番号Note.Name = "lbl端末番号Note"
    Me.lbl端末番号Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl端末番号Note.TabIndex = 204
    Me.lbl端末番号Note.Text = "note"
    Me.lbl端末番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl端末番号Note.Visible = False
    '
    'lbl区分Note
    '
    Me.lbl区分Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl区分Note.Enabled = False
    Me.lbl区分Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl区分Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl区分Note.Name = "lbl区分Note"
    Me.lbl区分Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl区分Note.TabIndex = 205
    Me.lbl区分Note.Text = "note"
    Me.lbl区分Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl区分Note.Visible = False
    '
    'lbl振替区分Note
    '
    Me.lbl振替区分Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl振替区分Note.Enabled = False
    Me.lbl振替区分Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl振替区分Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl振替区分Note.Name = "lbl振替区分Note"
    Me.lbl振替区分Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl振替区分Note.TabIndex = 206
    Me.lbl振替区分Note.Text = "note"
    Me.lbl振替区分Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl振替区分Note.Visible = False
    '
    'lbl伝票番号Note
    '
    Me.lbl伝票番号Note.BackColor = System.Drawing.Color.Transparent
    Me.lbl伝票番号Note.Enabled = False
    Me.lbl伝票番号Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl伝票番号Note.Location = New System.Drawing.Point(413, 576)
    Me.lbl伝票番号Note.Name = "lbl伝票番号Note"
    Me.lbl伝票番号Note.Size = New System.Drawing.Size(730, 15)
    Me.lbl伝票番号Note.TabIndex = 207
    Me.lbl伝票番号Note.Text = "note"
    Me.lbl伝票番号Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl伝票番号Note.Visible = False
    '
    'lbl特売
    '
    Me.lbl特売.BackColor = System.Drawing.Color.Transparent
    Me.lbl特売.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl特売.Enabled = False
    Me.lbl特売.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl特売.Location = New System.Drawing.Point(12, 578)
    Me.lbl特売.Name = "lbl特売"
    Me.lbl特売.Size = New System.Drawing.Size(150, 28)
    Me.lbl特売.TabIndex = 208
    Me.lbl特売.Text = "商品:"
    Me.lbl特売.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lbl特売.Visible = False
    '
    'lbl委託
    '
    Me.lbl委託.BackColor = System.Drawing.Color.Transparent
    Me.lbl委託.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl委託.Enabled = False
    Me.lbl委託.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl委託.Location = New System.Drawing.Point(12, 578)
    Me.lbl委託.Name = "lbl委託"
    Me.lbl委託.Size = New System.Drawing.Size(150, 28)
    Me.lbl委託.TabIndex = 209
    Me.lbl委託.Text = "商品:"
    Me.lbl委託.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lbl委託.Visible = False
    '
    'lbl移動先店舗
    '
    Me.lbl移動先店舗.BackColor = System.Drawing.Color.Transparent
    Me.lbl移動先店舗.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl移動先店舗.Enabled = False
    Me.lbl移動先店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl移動先店舗.Location = New System.Drawing.Point(27, 578)
    Me.lbl移動先店舗.Name = "lbl移動先店舗"
    Me.lbl移動先店舗.Size = New System.Drawing.Size(150, 28)
    Me.lbl移動先店舗.TabIndex = 210
    Me.lbl移動先店舗.Text = "商品:"
    Me.lbl移動先店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lbl移動先店舗.Visible = False
    '
    'lbl年月
    '
    Me.lbl年月.BackColor = System.Drawing.Color.Transparent
    Me.lbl年月.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl年月.Enabled = False
    Me.lbl年月.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl年月.Location = New System.Drawing.Point(27, 578)
    Me.lbl年月.Name = "lbl年月"
    Me.lbl年月.Size = New System.Drawing.Size(150, 28)
    Me.lbl年月.TabIndex = 211
    Me.lbl年月.Text = "商品:"
    Me.lbl年月.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lbl年月.Visible = False
    '
    'lbl伝票日付
    '
    Me.lbl伝票日付.BackColor = System.Drawing.Color.Transparent
    Me.lbl伝票日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl伝票日付.Enabled = False
    Me.lbl伝票日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl伝票日付.Location = New System.Drawing.Point(27, 578)
    Me.lbl伝票日付.Name = "lbl伝票日付"
    Me.lbl伝票日付.Size = New System.Drawing.Size(150, 28)
    Me.lbl伝票日付.TabIndex = 212
    Me.lbl伝票日付.Text = "商品:"
    Me.lbl伝票日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lbl伝票日付.Visible = False
    '
    'lbl入荷日付
    '
    Me.lbl入荷日付.BackColor = System.Drawing.Color.Transparent
    Me.lbl入荷日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl入荷日付.Enabled = False
    Me.lbl入荷日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl入荷日付.Location = New System.Drawing.Point(27, 578)
    Me.lbl入荷日付.Name = "lbl入荷日付"
    Me.lbl入荷日付.Size = New System.Drawing.Size(150, 28)
    Me.lbl入荷日付.TabIndex = 212
    Me.lbl入荷日付.Text = "伝票日付:"
    Me.lbl入荷日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lbl入荷日付.Visible = False
    '
    'lbl発注日付
    '
    Me.lbl発注日付.BackColor = System.Drawing.Color.Transparent
    Me.lbl発注日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl発注日付.Enabled = False
    Me.lbl発注日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl発注日付.Location = New System.Drawing.Point(27, 578)
    Me.lbl発注日付.Name = "lbl発注日付"
    Me.lbl発注日付.Size = New System.Drawing.Size(150, 28)
    Me.lbl発注日付.TabIndex = 212
    Me.lbl発注日付.Text = "入荷日付:"
    Me.lbl発注日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lbl発注日付.Visible = False
    '
    'lblダミー1
    '
    Me.lblダミー1.BackColor = System.Drawing.Color.Transparent
    Me.lblダミー1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblダミー1.Enabled = False
    Me.lblダミー1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblダミー1.Location = New System.Drawing.Point(27, 578)
    Me.lblダミー1.Name = "lblダミー1"
    Me.lblダミー1.Size = New System.Drawing.Size(150, 28)
    Me.lblダミー1.TabIndex = 212
    Me.lblダミー1.Text = "発注日付:"
    Me.lblダミー1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblダミー1.Visible = False
    '
    'lblダミー2
    '
    Me.lblダミー2.BackColor = System.Drawing.Color.Transparent
    Me.lblダミー2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblダミー2.Enabled = False
    Me.lblダミー2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblダミー2.Location = New System.Drawing.Point(27, 578)
    Me.lblダミー2.Name = "lblダミー2"
    Me.lblダミー2.Size = New System.Drawing.Size(150, 28)
    Me.lblダミー2.TabIndex = 212
    Me.lblダミー2.Text = "ダミー1:"
    Me.lblダミー2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblダミー2.Visible = False
    '
    'lblダミー3
    '
    Me.lblダミー3.BackColor = System.Drawing.Color.Transparent
    Me.lblダミー3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblダミー3.Enabled = False
    Me.lblダミー3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblダミー3.Location = New System.Drawing.Point(27, 578)
    Me.lblダミー3.Name = "lblダミー3"
    Me.lblダミー3.Size = New System.Drawing.Size(150, 28)
    Me.lblダミー3.TabIndex = 212
    Me.lblダミー3.Text = "ダミー2:"
    Me.lblダミー3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.lblダミー3.Visible = False
    '
    'txt特売From
    '
    Me.txt特売From.Enabled = False
    Me.txt特売From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt特売From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txt特売From.Location = New System.Drawing.Point(171, 570)
    Me.txt特売From.MaxLength = 1
    Me.txt特売From.Name = "txt特売From"
    Me.txt特売From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txt特売From.NnsDecimal = CType(0, Short)
    Me.txt特売From.NnsDefault = ""
    Me.txt特売From.NnsErrValue = False
    Me.txt特売From.NnsExitCheck = True
    Me.txt特売From.NnsFormat = "0"
    Me.txt特売From.NnsMaxByte = CType(1, Short)
    Me.txt特売From.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txt特売From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txt特売From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
    Me.txt特売From.NnsMsg = "入力は 0 - 1 です。"
    Me.txt特売From.NnsNextFocus = True
    Me.txt特売From.NnsOnlyChar = ""
    Me.txt特売From.NnsSelAll = True
    Me.txt特売From.Nnsﾏｲﾅｽ = False
    Me.txt特売From.Size = New System.Drawing.Size(183, 28)
    Me.txt特売From.TabIndex = 213
    Me.txt特売From.Tag = "41"
    Me.txt特売From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txt特売From.Visible = False
    '
    'txt委託From
    '
    Me.txt委託From.Enabled = False
    Me.txt委託From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt委託From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txt委託From.Location = New System.Drawing.Point(168, 568)
    Me.txt委託From.MaxLength = 1
    Me.txt委託From.Name = "txt委託From"
    Me.txt委託From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txt委託From.NnsDecimal = CType(0, Short)
    Me.txt委託From.NnsDefault = ""
    Me.txt委託From.NnsErrValue = False
    Me.txt委託From.NnsExitCheck = True
    Me.txt委託From.NnsFormat = "0"
    Me.txt委託From.NnsMaxByte = CType(1, Short)
    Me.txt委託From.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txt委託From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txt委託From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
    Me.txt委託From.NnsMsg = "入力は 0,1 です。"
    Me.txt委託From.NnsNextFocus = True
    Me.txt委託From.NnsOnlyChar = "0,1"
    Me.txt委託From.NnsSelAll = True
    Me.txt委託From.Nnsﾏｲﾅｽ = False
    Me.txt委託From.Size = New System.Drawing.Size(183, 28)
    Me.txt委託From.TabIndex = 214
    Me.txt委託From.Tag = "43"
    Me.txt委託From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txt委託From.Visible = False
    '
    'txt移動先店舗From
    '
    Me.txt移動先店舗From.Enabled = False
    Me.txt移動先店舗From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt移動先店舗From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txt移動先店舗From.Location = New System.Drawing.Point(168, 568)
    Me.txt移動先店舗From.MaxLength = 5
    Me.txt移動先店舗From.Name = "txt移動先店舗From"
    Me.txt移動先店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txt移動先店舗From.NnsDecimal = CType(0, Short)
    Me.txt移動先店舗From.NnsDefault = ""
    Me.txt移動先店舗From.NnsErrValue = False
    Me.txt移動先店舗From.NnsExitCheck = True
    Me.txt移動先店舗From.NnsFormat = "####0"
    Me.txt移動先店舗From.NnsMaxByte = CType(5, Short)
    Me.txt移動先店舗From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
    Me.txt移動先店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txt移動先店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
    Me.txt移動先店舗From.NnsMsg = "入力は 0-99999 です。"
    Me.txt移動先店舗From.NnsNextFocus = True
    Me.txt移動先店舗From.NnsOnlyChar = ""
    Me.txt移動先店舗From.NnsSelAll = True
    Me.txt移動先店舗From.Nnsﾏｲﾅｽ = False
    Me.txt移動先店舗From.Size = New System.Drawing.Size(183, 28)
    Me.txt移動先店舗From.TabIndex = 215
    Me.txt移動先店舗From.Tag = "45"
    Me.txt移動先店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txt移動先店舗From.Visible = False
    '
    'txt年月From
    '
    Me.txt年月From.Enabled = False
    Me.txt年月From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt年月From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txt年月From.Location = New System.Drawing.Point(168, 566)
    Me.txt年月From.MaxLength = 8
    Me.txt年月From.Name = "txt年月From"
    Me.txt年月From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txt年月From.NnsDecimal = CType(0, Short)
    Me.txt年月From.NnsDefault = ""
    Me.txt年月From.NnsErrValue = False
    Me.txt年月From.NnsExitCheck = True
    Me.txt年月From.NnsFormat = "0000/00"
    Me.txt年月From.NnsMaxByte = CType(8, Short)
    Me.txt年月From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    Me.txt年月From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txt年月From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.年月
    Me.txt年月From.NnsMsg = "入力は 日付 です。"
    Me.txt年月From.NnsNextFocus = True
    Me.txt年月From.NnsOnlyChar = ""
    Me.txt年月From.NnsSelAll = True
    Me.txt年月From.Nnsﾏｲﾅｽ = False
    Me.txt年月From.Size = New System.Drawing.Size(183, 28)
    Me.txt年月From.TabIndex = 216
    Me.txt年月From.Tag = "47"
    Me.txt年月From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txt年月From.Visible = False
    '
    'txt伝票日付From
    '
    Me.txt伝票日付From.Enabled = False
    Me.txt伝票日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt伝票日付From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txt伝票日付From.Location = New System.Drawing.Point(168, 566)
    Me.txt伝票日付From.MaxLength = 5
    Me.txt伝票日付From.Name = "txt伝票日付From"
    Me.txt伝票日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txt伝票日付From.NnsDecimal = CType(0, Short)
    Me.txt伝票日付From.NnsDefault = ""
    Me.txt伝票日付From.NnsErrValue = False
    Me.txt伝票日付From.NnsExitCheck = True
    Me.txt伝票日付From.NnsFormat = "0000/00/00"
    Me.txt伝票日付From.NnsMaxByte = CType(13, Short)
    Me.txt伝票日付From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    Me.txt伝票日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txt伝票日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.西暦
    Me.txt伝票日付From.NnsMsg = "入力は 日付 です。"
    Me.txt伝票日付From.NnsNextFocus = True
    Me.txt伝票日付From.NnsOnlyChar = ""
    Me.txt伝票日付From.NnsSelAll = True
    Me.txt伝票日付From.Nnsﾏｲﾅｽ = False
    Me.txt伝票日付From.Size = New System.Drawing.Size(183, 28)
    Me.txt伝票日付From.TabIndex = 217
    Me.txt伝票日付From.Tag = "49"
    Me.txt伝票日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.txt伝票日付From.Visible = False
    '
    'txt入荷日付From
    '
    Me.txt入荷日付From.Enabled = False
    Me.txt入荷日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt入荷日付From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txt入荷日付From.Location = New System.Drawing.Point(168, 566)
    Me.txt入荷日付From.MaxLength = 5
    Me.txt入荷日付From.Name = "txt入荷日付From"
    Me.txt入荷日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txt入荷日付From.NnsDecimal = CType(0, Short)
    Me.txt入荷日付From.NnsDefault = ""
    Me.txt入荷日付From.NnsErrValue = False
    Me.txt入荷日付From.NnsExitCheck = True
    Me.txt入荷日付From.NnsFormat = "0000/00/00"
    Me.txt入荷日付From.NnsMaxByte = CType(13, Short)
    Me.txt入荷日付From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    Me.txt入荷日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txt入荷日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.西暦
    Me.txt入荷日付From.NnsMsg = "入力は 日付 です。"
    Me.txt入荷日付From.NnsNextFocus = True
    Me.txt入荷日付From.NnsOnlyChar = ""
    Me.txt入荷日付From.NnsSelAll = True
    Me.txt入荷日付From.Nnsﾏｲﾅｽ = False
    Me.txt入荷日付From.Size = New System.Drawing.Size(183, 28)
    Me.txt入荷日付From.TabIndex = 217
    Me.txt入荷日付From.Tag = "51"
    Me.txt入荷日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.txt入荷日付From.Visible = False
    '
    'txt発注日付From
    '
    Me.txt発注日付From.Enabled = False
    Me.txt発注日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt発注日付From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txt発注日付From.Location = New System.Drawing.Point(168, 566)
    Me.txt発注日付From.MaxLength = 5
    Me.txt発注日付From.Name = "txt発注日付From"
    Me.txt発注日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txt発注日付From.NnsDecimal = CType(0, Short)
    Me.txt発注日付From.NnsDefault = ""
    Me.txt発注日付From.NnsErrValue = False
    Me.txt発注日付From.NnsExitCheck = True
    Me.txt発注日付From.NnsFormat = "0000/00/00"
    Me.txt発注日付From.NnsMaxByte = CType(13, Short)
    Me.txt発注日付From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    Me.txt発注日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txt発注日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.西暦
    Me.txt発注日付From.NnsMsg = "入力は 日付 です。"
    Me.txt発注日付From.NnsNextFocus = True
    Me.txt発注日付From.NnsOnlyChar = ""
    Me.txt発注日付From.NnsSelAll = True
    Me.txt発注日付From.Nnsﾏｲﾅｽ = False
    Me.txt発注日付From.Size = New System.Drawing.Size(183, 28)
    Me.txt発注日付From.TabIndex = 217
    Me.txt発注日付From.Tag = "53"
    Me.txt発注日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.txt発注日付From.Visible = False
    '
    'txtダミー1From
    '
    Me.txtダミー1From.Enabled = False
    Me.txtダミー1From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtダミー1From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txtダミー1From.Location = New System.Drawing.Point(168, 566)
    Me.txtダミー1From.MaxLength = 5
    Me.txtダミー1From.Name = "txtダミー1From"
    Me.txtダミー1From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txtダミー1From.NnsDecimal = CType(0, Short)
    Me.txtダミー1From.NnsDefault = ""
    Me.txtダミー1From.NnsErrValue = False
    Me.txtダミー1From.NnsExitCheck = True
    Me.txtダミー1From.NnsFormat = "0000/00/00"
    Me.txtダミー1From.NnsMaxByte = CType(13, Short)
    Me.txtダミー1From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    Me.txtダミー1From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtダミー1From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.西暦
    Me.txtダミー1From.NnsMsg = "入力は 日付 です。"
    Me.txtダミー1From.NnsNextFocus = True
    Me.txtダミー1From.NnsOnlyChar = ""
    Me.txtダミー1From.NnsSelAll = True
    Me.txtダミー1From.Nnsﾏｲﾅｽ = False
    Me.txtダミー1From.Size = New System.Drawing.Size(183, 28)
    Me.txtダミー1From.TabIndex = 217
    Me.txtダミー1From.Tag = "55"
    Me.txtダミー1From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtダミー1From.Visible = False
    '
    'txtダミー2From
    '
    Me.txtダミー2From.Enabled = False
    Me.txtダミー2From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtダミー2From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txtダミー2From.Location = New System.Drawing.Point(168, 566)
    Me.txtダミー2From.MaxLength = 5
    Me.txtダミー2From.Name = "txtダミー2From"
    Me.txtダミー2From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txtダミー2From.NnsDecimal = CType(0, Short)
    Me.txtダミー2From.NnsDefault = ""
    Me.txtダミー2From.NnsErrValue = False
    Me.txtダミー2From.NnsExitCheck = True
    Me.txtダミー2From.NnsFormat = "0000/00/00"
    Me.txtダミー2From.NnsMaxByte = CType(13, Short)
    Me.txtダミー2From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    Me.txtダミー2From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtダミー2From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
    Me.txtダミー2From.NnsMsg = "入力は 日付 です。"
    Me.txtダミー2From.NnsNextFocus = True
    Me.txtダミー2From.NnsOnlyChar = ""
    Me.txtダミー2From.NnsSelAll = True
    Me.txtダミー2From.Nnsﾏｲﾅｽ = False
    Me.txtダミー2From.Size = New System.Drawing.Size(183, 28)
    Me.txtダミー2From.TabIndex = 217
    Me.txtダミー2From.Tag = "57"
    Me.txtダミー2From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtダミー2From.Visible = False
    '
    'txtダミー3From
    '
    Me.txtダミー3From.Enabled = False
    Me.txtダミー3From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtダミー3From.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.txtダミー3From.Location = New System.Drawing.Point(168, 566)
    Me.txtダミー3From.MaxLength = 5
    Me.txtダミー3From.Name = "txtダミー3From"
    Me.txtダミー3From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
    Me.txtダミー3From.NnsDecimal = CType(0, Short)
    Me.txtダミー3From.NnsDefault = ""
    Me.txtダミー3From.NnsErrValue = False
    Me.txtダミー3From.NnsExitCheck = True
    Me.txtダミー3From.NnsFormat = "0000/00/00"
    Me.txtダミー3From.NnsMaxByte = CType(13, Short)
    Me.txtダミー3From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
    Me.txtダミー3From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtダミー3From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
    Me.txtダミー3From.NnsMsg = "入力は 日付 です。"
    Me.txtダミー3From.NnsNextFocus = True
    Me.txtダミー3From.NnsOnlyChar = ""
    Me.txtダミー3From.NnsSelAll = True
    Me.txtダミー3From.Nnsﾏｲﾅｽ = False
    Me.txtダミー3From.Size = New System.Drawing.Size(183, 28)
    Me.txtダミー3From.TabIndex = 217
    Me.txtダミー3From.Tag = "59"
    Me.txtダミー3From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.txtダミー3From.Visible = False
    '
    'lbl特売から
    '
    Me.lbl特売から.BackColor = System.Drawing.Color.Transparent
    Me.lbl特売から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl特売から.Enabled = False
    Me.lbl特売から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl特売から.Location = New System.Drawing.Point(394, 570)
    Me.lbl特売から.Name = "lbl特売から"
    Me.lbl特売から.Size = New System.Drawing.Size(30, 28)
    Me.lbl特売から.TabIndex = 218
    Me.lbl特売から.Text = "～"
    Me.lbl特売から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl特売から.Visible = False
    '
    'lbl年月から
    '
    Me.lbl年月から.BackColor = System.Drawing.Color.Transparent
    Me.lbl年月から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl年月から.Enabled = False
    Me.lbl年月から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl年月から.Location = New System.Drawing.Point(394, 572)
    Me.lbl年月から.Name = "lbl年月から"
    Me.lbl年月から.Size = New System.Drawing.Size(30, 28)
    Me.lbl年月から.TabIndex = 219
    Me.lbl年月から.Text = "～"
    Me.lbl年月から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl年月から.Visible = False
    '
    'lbl委託から
    '
    Me.lbl委託から.BackColor = System.Drawing.Color.Transparent
    Me.lbl委託から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl委託から.Enabled = False
    Me.lbl委託から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl委託から.Location = New System.Drawing.Point(394, 569)
    Me.lbl委託から.Name = "lbl委託から"
    Me.lbl委託から.Size = New System.Drawing.Size(30, 28)
    Me.lbl委託から.TabIndex = 220
    Me.lbl委託から.Text = "～"
    Me.lbl委託から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl委託から.Visible = False
    '
    'lbl移動先店舗から
    '
    Me.lbl移動先店舗から.BackColor = System.Drawing.Color.Transparent
    Me.lbl移動先店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl移動先店舗から.Enabled = False
    Me.lbl移動先店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl移動先店舗から.Location = New System.Drawing.Point(394, 569)
    Me.lbl移動先店舗から.Name = "lbl移動先店舗から"
    Me.lbl移動先店舗から.Size = New System.Drawing.Size(30, 28)
    Me.lbl移動先店舗から.TabIndex = 221
    Me.lbl移動先店舗から.Text = "～"
    Me.lbl移動先店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lbl移動先店舗から.Visible = False
    '
    'lbl伝票日付から
    '
    Me.lbl伝票日付から.BackColor = System.Drawing.Color.Transparent
    Me.lbl伝票日付から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl伝票日付から.Enabled = False
  End Sub

#End Region

End Class
