'Stand-in for the outside control cntFkeyPanel (the function-key panel): a plain UserControl.
Namespace cntFkeyPanel
  Public Class cntFkeyPanel
    Inherits System.Windows.Forms.UserControl
  End Class
End Namespace
