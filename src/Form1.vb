' Form1 is a window whose Button4 shows the TWSD form and copies four of its own text box values
' into text boxes on Def, while Button3 closes it. Dispose releases the designer's component
' container before the base form cleans up.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        TWSD.Show()
        ' Values are copied once per click, so later edits here do not reach Def until Button4 is
        ' clicked again.
        Def.TextBox11.Text = TextBox51.Text
        Def.TextBox12.Text = TextBox35.Text
        Def.TextBox20.Text = TextBox33.Text
        Def.TextBox21.Text = TextBox32.Text
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub CheckBox12_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged

    End Sub

    Private Sub CheckBox13_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged

    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged

    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged

    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged

    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged

    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged

    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged

    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit dispose, and the check for
        ' Nothing covers a form with no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
