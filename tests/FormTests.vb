'Each job of the main window, driven through Form1 as the program builds it. The open-file and
'confirmation dialogs are modal, so the tests call the code behind them.
Public Class FormTests

    ''' <summary>
    ''' Reaches members of any visibility, so the tests can use the designer's controls and the
    ''' form's Private handlers.
    ''' </summary>
    Private Const Hidden = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    'A control or component of a form, by the name the designer gives it.
    Private Shared Function Part(ByVal target As Object, ByVal name As String) As Object
        ' Looks the control up as a property by exact name; a misspelt name makes GetProperty
        ' return Nothing and the call fail with NullReferenceException.
        Return target.GetType().GetProperty(name, Hidden).GetValue(target, Nothing)
    End Function

    Private Shared Sub Run(ByVal form As Form1, ByVal name As String)
        ' Calls a parameterless method by name; an exception thrown inside it reaches the test
        ' wrapped in a TargetInvocationException.
        GetType(Form1).GetMethod(name, Hidden).Invoke(form, Nothing)
    End Sub

    Private Shared Function Count(ByVal form As Form1) As String
        ' The label holds text, so the tests compare against strings such as "2".
        Return Part(form, "label_NumOfFiles").Text
    End Function

    <Fact>
    Public Sub Start_MakesForm1TheMainFormWithItsIconAndImages()
        ' Builds the project's My application object and calls OnCreateMainForm, which sets
        ' MainForm without running the message loop.
        Dim appType = GetType(Form1).Assembly.GetType("Any_File_Remover_10__Update_.My.MyApplication")
        Dim app = Activator.CreateInstance(appType)
        appType.GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Using form As Form1 = appType.GetProperty("MainForm", Hidden).GetValue(app, Nothing)
            Assert.Equal(New Size(32, 32), form.Icon.Size)
            Assert.Equal(New Size(396, 54), Part(form, "PictureBox1").Image.Size)
            Assert.Equal(New Size(16, 16), Part(form, "SelectFilesToolStripMenuItem").Image.Size)
            Assert.Equal(New Size(16, 16), Part(form, "ExitToolStripMenuItem").Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub SelectFiles_ListsEachNameOnceAndCountsThem()
        Using form As New Form1()
            Dim names = {Path.Combine(Path.GetTempPath(), "one.txt"), Path.Combine(Path.GetTempPath(), "two.txt")}
            ' Fills the dialog's private fileNames field so its selection reads as these two paths
            ' without the modal dialog being shown; the files need not exist.
            GetType(FileDialog).GetField("fileNames", Hidden).SetValue(Part(form, "OpenFileDialog1"), names)
            Run(form, "insertSelectedFilesIntoGrid")
            ' A second insert of the same selection must add no rows, so the grid still holds two
            ' paths.
            Run(form, "insertSelectedFilesIntoGrid")
            Dim grid As DataGridView = Part(form, "DataGridView1")
            ' Checks both order and count: each path appears once, in selection order.
            Assert.Equal(names, grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(0).Value)))
            Assert.Equal("2", Count(form))
        End Using
    End Sub

    <Fact>
    Public Sub RemoveFiles_ErasesRealFilesAndKeepsTheMissingOneListed()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim missing = Path.Combine(folder, "missing.txt")
        Using form As New Form1()
            Dim grid As DataGridView = Part(form, "DataGridView1")
            For Each name In {"first.txt", "missing.txt", "second.dat"}
                grid.Rows.Add(Path.Combine(folder, name))
                ' missing.txt gets a grid row but no file, so killTheFiles meets a path that does
                ' not exist.
                If name <> "missing.txt" Then File.WriteAllText(Path.Combine(folder, name), New String("x"c, 3000))
            Next
            Run(form, "killTheFiles")
            ' No entry left in the folder means both written files were erased.
            Assert.Empty(Directory.GetFileSystemEntries(folder))
            ' Single fails unless exactly one row remains, and that row must be the missing path.
            Assert.Equal(missing, grid.Rows.Cast(Of DataGridViewRow).Single().Cells(0).Value)
            Assert.Equal("1", Count(form))
        End Using
        ' Delete without recursion works only because the folder is empty; a failed assertion
        ' above leaves the folder behind.
        Directory.Delete(folder)
    End Sub

    <Fact>
    Public Sub About_OpensFromTheHelpMenuAndClosesWithOK()
        Using form As New Form1()
            form.Show()
            Part(form, "AboutToolStripMenuItem").PerformClick()
            ' The menu click must open the window non-modally, or the test would block here;
            ' Single fails on zero or several About windows.
            Dim window = Application.OpenForms.OfType(Of About)().Single()
            Assert.True(window.Visible)
            Part(window, "OKButton").PerformClick()
            ' Closing a form opened with Show disposes it.
            Assert.True(window.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub FillPattern_CharacterSpinnerIsUsableOnlyWhileASCIIIsSelected()
        Using form As New Form1()
            form.Show()
            Dim spinner As NumericUpDown = Part(form, "numericUpDown2")
            Dim letter As Label = Part(form, "label_letter")
            Assert.True(spinner.Enabled AndAlso letter.Enabled)
            ' Each other fill option must disable both controls, and choosing ASCII again must
            ' enable them.
            For Each other In {"radioButton_RandomData", "radioButton_Blanks"}
                Part(form, other).Checked = True
                Assert.False(spinner.Enabled OrElse letter.Enabled)
                Part(form, "radioButton_ASCII").Checked = True
                Assert.True(spinner.Enabled AndAlso letter.Enabled)
            Next
            spinner.Value = 66
            ' 66 is the character code of "B".
            Assert.Equal("B", letter.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearAndCount_FollowRowsLeavingTheGrid()
        Using form As New Form1()
            form.Show()
            Dim grid As DataGridView = Part(form, "DataGridView1")
            For Each clear In {"button_ClearGrid", "ClearToolStripMenuItem"}
                grid.Rows.Add("one")
                grid.Rows.Add("two")
                ' Two rows added and one removed must leave the label at "1", so the count follows
                ' removals as well as additions.
                grid.Rows.RemoveAt(0)
                Assert.Equal("1", Count(form))
                Part(form, clear).PerformClick()
                Assert.Equal(0, grid.Rows.Count)
                Assert.Equal("0", Count(form))
            Next
        End Using
    End Sub
End Class
