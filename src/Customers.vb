Public Class Customers
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ' The border style is set after the client size, so set it again to keep the whole layout in view.
        Me.ClientSize = New System.Drawing.Size(491, 189)

    End Sub

#End Region

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        ' Hides instead of closing, so typed customer details stay for the next showing.
        Me.Visible = False
    End Sub
End Class
