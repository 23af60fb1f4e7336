'Stand-in for the outside control NnsTextBox: a TextBox that holds the input settings it is given.
Namespace NnsTextBox
  Public Class NnsTextBox
    Inherits System.Windows.Forms.TextBox

    Public Enum USE_MODE
      SCREEN
      Numeric
      [Date]
      Calendar
      整数
      数字のみ
      数字_整数
      数字_日付_YYYYMMDD
      数字_時刻_分秒_mm_ss
      日付
      時分
      年月
      西暦
    End Enum

    Public Enum CHAR_MODE
      Nns_All
      HALF_CHAR_ONLY
      半角英数
      全半角
    End Enum

    Public Property NnsCharMode As CHAR_MODE
    Public Property NnsDecimal As Short
    Public Property NnsDefault As String
    Public Property NnsErrValue As Boolean
    Public Property NnsExitCheck As Boolean
    Public Property NnsFormat As String
    Public Property NnsMaxByte As Short
    Public Property NnsMaxValue As Decimal
    Public Property NnsMinValue As Decimal
    Public Property NnsMode As USE_MODE
    Public Property NnsMsg As String
    Public Property NnsNextFocus As Boolean
    Public Property NnsOnlyChar As String
    Public Property NnsSelAll As Boolean
    Public Property Nnsﾏｲﾅｽ As Boolean
  End Class
End Namespace
