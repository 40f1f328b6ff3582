Public Class frmSeg_MsgConecSql

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' used to display progress messages outside main procedure
    Public Overloads Sub Show(ByVal Message As String)
        lblStatus.Text = Message
        Me.Show()
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
