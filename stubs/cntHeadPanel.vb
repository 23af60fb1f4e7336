'Stand-in for the outside control cntHeadPanel (the header panel): a plain UserControl.
Namespace cntHaedPanel
  Public Class cntHeadPanel
    Inherits System.Windows.Forms.UserControl
  End Class
End Namespace
