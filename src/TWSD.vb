''' <summary>
''' Builds a read-only detail view from the state of Form1 when this form first loads. Nine picture
''' boxes start hidden, and each one is shown at 718 by 532 only when its matching Form1 check box
''' (12 through 20) is ticked. Shared Form1 values are copied into TextBox2, 5, 7 and 8. TextBox1,
''' 3, 4 and 6 are filled from Form1's TextBox42, 43, 46 or 47, with a mapping that depends on which
''' check box is ticked. Button1 hides this form and shows Def.
''' </summary>
Public Class TWSD

    Private Sub TWSD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Everything is hidden first, so that only the pictures whose Form1 check box is ticked
        ' end up visible.
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False

        ' Values are copied once, in Load, which Windows Forms raises only before the form is
        ' first shown. A form hidden by Button1 and shown again keeps these values, even if Form1
        ' has changed since.
        TextBox7.Text = Form1.TextBox32.Text
        TextBox8.Text = Form1.TextBox33.Text

        ' The caption changes only when Form1's Button4 is enabled. Otherwise the caption set in
        ' the designer stays.
        If Form1.Button4.Enabled Then
            Me.Text = "Reinforcement Details"
        End If


        TextBox2.Text = Form1.TextBox45.Text
        TextBox5.Text = Form1.TextBox44.Text

        ' CheckBox12 only toggles its picture and leaves TextBox1, 3, 4 and 6 untouched. If none
        ' of CheckBox13 to 20 is ticked, those boxes keep their designer text.
        If Form1.CheckBox12.Checked = True Then
            PictureBox1.Visible = True
            PictureBox1.Width = 718
            PictureBox1.Height = 532
        Else
            PictureBox1.Visible = False
        End If

        ' The blocks run in order from 13 to 20, and each ticked one overwrites TextBox1, 3, 4 and
        ' 6. So the last ticked box wins. For example, with 13 and 15 both ticked, both pictures
        ' show, but TextBox3 ends with TextBox47 and TextBox4 ends with TextBox46.
        If Form1.CheckBox13.Checked = True Then
            PictureBox2.Visible = True
            PictureBox2.Width = 718
            PictureBox2.Height = 532

            TextBox1.Text = Form1.TextBox43.Text
            TextBox3.Text = Form1.TextBox43.Text
            TextBox4.Text = Form1.TextBox42.Text
            TextBox6.Text = Form1.TextBox42.Text

        Else
            PictureBox2.Visible = False
        End If

        If Form1.CheckBox14.Checked = True Then
            PictureBox3.Visible = True
            PictureBox3.Width = 718
            PictureBox3.Height = 532

            TextBox1.Text = Form1.TextBox43.Text
            TextBox3.Text = Form1.TextBox43.Text
            TextBox4.Text = Form1.TextBox42.Text
            TextBox6.Text = Form1.TextBox42.Text

        Else
            PictureBox3.Visible = False
        End If

        ' Unlike the plain mapping, TextBox3 comes from TextBox47 and TextBox4 comes from
        ' TextBox46.
        If Form1.CheckBox15.Checked = True Then
            PictureBox4.Visible = True
            PictureBox4.Width = 718
            PictureBox4.Height = 532

            TextBox1.Text = Form1.TextBox43.Text
            TextBox3.Text = Form1.TextBox47.Text
            TextBox4.Text = Form1.TextBox46.Text
            TextBox6.Text = Form1.TextBox42.Text
        Else
            PictureBox4.Visible = False
        End If

        If Form1.CheckBox16.Checked = True Then
            PictureBox5.Visible = True
            PictureBox5.Width = 718
            PictureBox5.Height = 532
            TextBox1.Text = Form1.TextBox43.Text
            TextBox3.Text = Form1.TextBox43.Text
            TextBox4.Text = Form1.TextBox42.Text
            TextBox6.Text = Form1.TextBox42.Text
        Else
            PictureBox5.Visible = False
        End If

        ' The only change from the plain mapping is that TextBox6 comes from TextBox46.
        If Form1.CheckBox17.Checked = True Then
            PictureBox6.Visible = True
            PictureBox6.Width = 718
            PictureBox6.Height = 532

            TextBox1.Text = Form1.TextBox43.Text
            TextBox3.Text = Form1.TextBox43.Text
            TextBox4.Text = Form1.TextBox42.Text
            TextBox6.Text = Form1.TextBox46.Text
        Else
            PictureBox6.Visible = False
        End If

        ' The only change from the plain mapping is that TextBox1 comes from TextBox47.
        If Form1.CheckBox18.Checked = True Then
            PictureBox7.Visible = True
            PictureBox7.Width = 718
            PictureBox7.Height = 532

            TextBox1.Text = Form1.TextBox47.Text
            TextBox3.Text = Form1.TextBox43.Text
            TextBox4.Text = Form1.TextBox42.Text
            TextBox6.Text = Form1.TextBox42.Text
        Else
            PictureBox7.Visible = False
        End If

        ' The only change from the plain mapping is that TextBox4 comes from TextBox46.
        If Form1.CheckBox19.Checked = True Then
            PictureBox8.Visible = True
            PictureBox8.Width = 718
            PictureBox8.Height = 532
            TextBox1.Text = Form1.TextBox43.Text
            TextBox3.Text = Form1.TextBox43.Text
            TextBox4.Text = Form1.TextBox46.Text
            TextBox6.Text = Form1.TextBox42.Text
        Else
            PictureBox8.Visible = False
        End If

        ' As in the CheckBox15 case, TextBox3 comes from TextBox47, but here TextBox4 stays on
        ' TextBox42.
        If Form1.CheckBox20.Checked = True Then
            PictureBox9.Visible = True
            PictureBox9.Width = 718
            PictureBox9.Height = 532
            TextBox1.Text = Form1.TextBox43.Text
            TextBox3.Text = Form1.TextBox47.Text
            TextBox4.Text = Form1.TextBox42.Text
            TextBox6.Text = Form1.TextBox42.Text
        Else
            PictureBox9.Visible = False
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hide keeps this instance and its filled-in values alive rather than disposing it, then
        ' Def's default instance is shown.
        Me.Hide()
        Def.Show()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click

    End Sub
End Class
