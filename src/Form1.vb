''' <summary>
''' Main form that fills the shared dataset's Episodes and Series tables when it loads, and whose
''' menu items either show other forms or hand a web or chat address to the operating system shell.
''' </summary>
Public Class Form1

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled from their table adapters in the Load handler, so they already
        ' hold rows before the user can interact with the form.
        Me.EpisodesTableAdapter.Fill(Me.BratatiaDataSet.Episodes)
        Me.SeriesTableAdapter.Fill(Me.BratatiaDataSet.Series)
    End Sub

    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Setting Visible shows the default form instance without blocking, so repeated clicks
        ' reuse one window.
        AboutBox1.Visible = True
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Form3.Visible = True
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Process.Start("http://www.videoportal.example")
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Process.Start("http://www.videoportal.example/forum")
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' The shell opens this only if a program is registered for the irc scheme.
        Process.Start("irc://irc.rizon.net/videoportal")
    End Sub
End Class
