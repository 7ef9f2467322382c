''' <summary>
''' Shows the assembly's title and version, with "Info over" and the title as caption, centred on
''' its parent window; the close button only closes it.
''' </summary>
Public Class AboutBox

    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToParent()
        ' The name and version come from the program's assembly.
        Me.Text = "Info over " & My.Application.Info.Title
        name_program.Text = My.Application.Info.Title
        version_program.Text = "Versie " & My.Application.Info.Version.ToString
    End Sub

    Private Sub sluiten_b_Click(sender As Object, e As EventArgs) Handles sluiten_b.Click
        Me.Close()
    End Sub

End Class
