' Only the unwired UpdateLottodatToolStripMenuItem_Click in FrmMain names this form.
Public Class FrmCheck
    Inherits System.Windows.Forms.Form
End Class
