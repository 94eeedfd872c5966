' A rich text box whose window gets one extra extended style flag, ORed onto the base class styles
' when its handle is created.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Class custom_RichTextBox
    Inherits RichTextBox

    Public Sub New()

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cParms As CreateParams = MyBase.CreateParams
            cParms.ExStyle = cParms.ExStyle Or &H20
            Return cParms
        End Get
    End Property

End Class
