''' <summary>
''' Options window of the fingerprint reader; FrmMain only keeps a field of this type.
''' </summary>
Public Class OptionsForm
    Inherits System.Windows.Forms.Form
End Class
