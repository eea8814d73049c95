<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each job through the program's own default instances, as the program joins them.
Public Class JobTests
    Private Class Application
        Inherits JalraRix.My.MyApplication

        ' Closes the main form as soon as it shows.
        Protected Overrides Sub OnCreateMainForm()
            MyBase.OnCreateMainForm()
            AddHandler MainForm.Shown, Sub() MainForm.Close()
        End Sub
    End Class

    ' A new folder holding empty files of these names.
    Private Shared Function NewFolder(ByVal ParamArray names() As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each name As String In names
            File.WriteAllText(Path.Combine(folder, name), "")
        Next
        Return folder
    End Function

    <Fact>
    Public Sub StartShowsForm1AndClosingItEndsTheProgram()
        Dim form1 = JalraRix.My.MyProject.Forms.Form1
        Call New Application().Run(New String() {})
        Assert.True(form1.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form1ButtonHidesForm1AndShowsForm2()
        Dim forms = JalraRix.My.MyProject.Forms
        forms.Form1.Visible = True
        forms.Form1.Command1.PerformClick()
        Assert.False(forms.Form1.Visible)
        Assert.True(forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub Form2ListsTheProgramFilesOfDir1AndSetsApply()
        Dim folder As String = NewFolder("TONNEL.EXE", "Fund.exe", "notes.txt")
        Directory.CreateDirectory(Path.Combine(folder, "empty"))
        Dim form2 = JalraRix.My.MyProject.Forms.Form2
        form2.Visible = True
        form2.Dir1.Path = folder
        Assert.Equal(New Object() {"Fund.exe", "TONNEL.EXE"}, form2.File1.Items.Cast(Of Object)().ToArray())
        Assert.True(form2.Command1.Enabled)
        Assert.Equal("Применить (Fund.exe)", form2.Command1.Text)
        form2.Dir1.Path = Path.Combine(folder, "empty")
        Assert.False(form2.Command1.Enabled)
        Assert.Equal("Применить", form2.Command1.Text)
    End Sub

    <Fact>
    Public Sub PickingADriveMovesDir1UnlessItCannotBeOpened()
        Dim form2 = JalraRix.My.MyProject.Forms.Form2
        Dim folder As String = NewFolder()
        form2.Drive1.Items.Add(folder)
        form2.Drive1.SelectedIndex = form2.Drive1.Items.Count - 1
        Assert.Equal(folder, form2.Dir1.Path)
        form2.Drive1.Items.Add(Path.Combine(folder, "missing"))
        form2.Drive1.SelectedIndex = form2.Drive1.Items.Count - 1
        Assert.Equal(folder, form2.Dir1.Path)
    End Sub

    <Fact>
    Public Sub ApplyHidesForm2MarksText1AndShowsForm1()
        Dim forms = JalraRix.My.MyProject.Forms
        forms.Form1.Text1.Text = ""
        forms.Form1.Visible = True
        forms.Form1.Command1.PerformClick()
        forms.Form2.Dir1.Path = NewFolder("Fund.exe")
        forms.Form2.Command1.PerformClick()
        Assert.False(forms.Form2.Visible)
        Assert.True(forms.Form1.Visible)
        Assert.Equal("+", forms.Form1.Text1.Text)
    End Sub

    <Fact>
    Public Sub ExitHidesForm2AndShowsForm1WithText1AsItWas()
        Dim forms = JalraRix.My.MyProject.Forms
        forms.Form1.Text1.Text = "как было"
        forms.Form1.Visible = True
        forms.Form1.Command1.PerformClick()
        forms.Form2.Command2.PerformClick()
        Assert.False(forms.Form2.Visible)
        Assert.True(forms.Form1.Visible)
        Assert.Equal("как было", forms.Form1.Text1.Text)
    End Sub
End Class
