''' <summary>
''' Shows the program's status and contact links. On load it reads the shared Variables.Version
''' string to set the status label, and it enables the purchase and activation buttons only for the
''' two demo values. The other buttons pass mail or web addresses to the shell through
''' Process.Start, and activation opens an InCode dialog modally.
''' </summary>
Public Class AProposDe

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub ButtonQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuitter.Click
        Me.Close()
    End Sub

    Private Sub AProposDe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only these four Version values change the form; any other value leaves the label and
        ' buttons untouched.
        If Variables.Version = "Fact1-SH" Then
            LabelEtat.Text = "Version standard en démo."
            ButtonAchat.Enabled = True
            ButtonActiver.Enabled = True
        ElseIf Variables.Version = "Fact1-CP" Then
            LabelEtat.Text = "Version standard activée."
        ElseIf Variables.Version = "Fact2-SH" Then
            LabelEtat.Text = "Version professionelle en démo."
            ButtonAchat.Enabled = True
            ButtonActiver.Enabled = True
        ElseIf Variables.Version = "Fact2-CP" Then
            LabelEtat.Text = "Version professionelle activée."
        End If
    End Sub

    Private Sub ButtonActiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonActiver.Click
        Dim ICode As New InCode
        ' ShowDialog blocks until the dialog closes, and Version is not reread afterwards, so the
        ' label keeps its load-time text.
        ICode.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The shell opens the default mail client with the subject already filled in.
        System.Diagnostics.Process.Start("mailto:info@obtalia.example?subject=En provenance de FactBE1")
    End Sub

    Private Sub ButtonAchat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAchat.Click
        System.Diagnostics.Process.Start("https://www.yaskifo.com/order.asp?ID=YOUR_PRODUCT_ID")
    End Sub

    Private Sub ButtonPrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrix.Click
        System.Diagnostics.Process.Start("http://www.obtalia.example/pfbe1.htm")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("http://www.obtalia.example")
    End Sub
End Class
