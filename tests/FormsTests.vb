' All tests drive the program's default instances, so they stay in one class and never run in
' parallel. Each test sets the instances it used back to Nothing for the next one.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the class after each test, and clearing these three default instances makes
    ''' the next access build fresh forms, so no text or visibility carries over.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Def = Nothing
        MyProject.Forms.TWSD = Nothing
        MyProject.Forms.Form1 = Nothing
    End Sub

    ' Shows Form1, puts each text box's own name in it as its value, ticks the case (0 for none)
    ' and clicks Reinforcement Details.
    Private Shared Function OpenDetails(caseNumber As Integer) As TWSD
        Dim main = MyProject.Forms.Form1
        main.Show()
        ' Each box's value is its own name, so an assertion shows which Form1 box fed a field:
        ' TextBox1 reading "TextBox43" means it came from TextBox43.
        For Each box In main.Controls.OfType(Of System.Windows.Forms.TextBox)()
            box.Text = box.Name
        Next
        ' Case n ticks CheckBox(n + 11), so case 1 is CheckBox12 and case 9 is CheckBox20; case 0
        ' ticks nothing.
        If caseNumber > 0 Then
            CType(main.Controls("CheckBox" & (caseNumber + 11)), System.Windows.Forms.CheckBox).Checked = True
        End If
        main.Button4.PerformClick()
        ' The default TWSD instance returned here is the one the click filled and showed.
        Return MyProject.Forms.TWSD
    End Function

    ''' <summary>
    ''' Checks PictureBox1 through PictureBox9 and returns the visible names in that order, so a
    ''' one-name array means exactly one diagram is shown.
    ''' </summary>
    Private Shared Function VisiblePictures(details As TWSD) As String()
        Return Enumerable.Range(1, 9).Where(Function(i) details.Controls("PictureBox" & i).Visible) _
            .Select(Function(i) "PictureBox" & i).ToArray()
    End Function

    <Fact>
    Public Sub ExitClosesMainWindow()
        Dim main = MyProject.Forms.Form1
        main.Show()
        ' Button3 exits, and the form counts as closed only once it is disposed.
        main.Button3.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub ReinforcementDetailsShowsTheCaseWithFormValues()
        Dim details = OpenDetails(2)
        Assert.True(details.Visible)
        Assert.Equal("Reinforcement Details", details.Text)
        Assert.Equal({"PictureBox2"}, VisiblePictures(details))
        Assert.Equal(New System.Drawing.Size(718, 532), details.PictureBox2.Size)
        Assert.Equal({"TextBox43", "TextBox45", "TextBox43", "TextBox42", "TextBox44", "TextBox42", "TextBox32", "TextBox33"},
                     {details.TextBox1.Text, details.TextBox2.Text, details.TextBox3.Text, details.TextBox4.Text,
                      details.TextBox5.Text, details.TextBox6.Text, details.TextBox7.Text, details.TextBox8.Text})
        ' Def already holds Form1 values after only the Reinforcement Details click, before
        ' Deflection is pressed.
        Dim deflection = MyProject.Forms.Def
        Assert.Equal({"TextBox51", "TextBox35", "TextBox33", "TextBox32"},
                     {deflection.TextBox11.Text, deflection.TextBox12.Text, deflection.TextBox20.Text, deflection.TextBox21.Text})
    End Sub

    <Fact>
    Public Sub DeflectionHidesDetailsAndShowsDefWithFormValues()
        Dim details = OpenDetails(5)
        ' Button1 on the details form is Deflection.
        details.Button1.PerformClick()
        Assert.False(details.Visible)
        Dim deflection = MyProject.Forms.Def
        Assert.True(deflection.Visible)
        Assert.Equal({"TextBox51", "TextBox35", "TextBox33", "TextBox32"},
                     {deflection.TextBox11.Text, deflection.TextBox12.Text, deflection.TextBox20.Text, deflection.TextBox21.Text})
    End Sub

    ''' <summary>
    ''' Each row gives a case and the expected sources for TextBox1, TextBox3, TextBox4 and
    ''' TextBox6; case 4, for example, takes TextBox47 and TextBox46 into boxes 3 and 4, and case 1
    ''' leaves all four empty.
    ''' </summary>
    <Theory>
    <InlineData(1, "", "", "", "")>
    <InlineData(2, "TextBox43", "TextBox43", "TextBox42", "TextBox42")>
    <InlineData(3, "TextBox43", "TextBox43", "TextBox42", "TextBox42")>
    <InlineData(4, "TextBox43", "TextBox47", "TextBox46", "TextBox42")>
    <InlineData(5, "TextBox43", "TextBox43", "TextBox42", "TextBox42")>
    <InlineData(6, "TextBox43", "TextBox43", "TextBox42", "TextBox46")>
    <InlineData(7, "TextBox47", "TextBox43", "TextBox42", "TextBox42")>
    <InlineData(8, "TextBox43", "TextBox43", "TextBox46", "TextBox42")>
    <InlineData(9, "TextBox43", "TextBox47", "TextBox42", "TextBox42")>
    Public Sub EachCaseShowsItsDiagramAndMapsItsFields(caseNumber As Integer, box1 As String, box3 As String, box4 As String, box6 As String)
        Dim details = OpenDetails(caseNumber)
        Assert.Equal({"PictureBox" & caseNumber}, VisiblePictures(details))
        Assert.Equal({box1, box3, box4, box6},
                     {details.TextBox1.Text, details.TextBox3.Text, details.TextBox4.Text, details.TextBox6.Text})
    End Sub

    <Fact>
    Public Sub NoCaseTickedShowsNoDiagramAndLeavesCaseFieldsEmpty()
        Dim details = OpenDetails(0)
        Assert.Empty(VisiblePictures(details))
        Assert.Equal({"", "", "", ""},
                     {details.TextBox1.Text, details.TextBox3.Text, details.TextBox4.Text, details.TextBox6.Text})
        ' These four fields take the same Form1 values whichever case is ticked, including none.
        Assert.Equal({"TextBox45", "TextBox44", "TextBox32", "TextBox33"},
                     {details.TextBox2.Text, details.TextBox5.Text, details.TextBox7.Text, details.TextBox8.Text})
    End Sub
End Class
