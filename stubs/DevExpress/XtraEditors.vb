' Stand-in for DevExpress.XtraEditors (not the vendor's library): only what xMainForm uses.
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors

    ' The skinned form of the real library; here a plain Windows Forms form.
    Public Class XtraForm
        Inherits Form
    End Class

End Namespace
