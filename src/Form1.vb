' Securely removes user-chosen files from a Windows Forms grid. Files are picked through
' OpenFileDialog1 and listed once each in DataGridView1. On confirmation, killTheFiles passes each
' listed path to killFile. killFile overwrites the file's content in place, chunk by chunk,
' repeating each write as many times as numericUpDown1 says. It then renames the file to a random
' all-digit name in the same folder and deletes it. Rows whose file was removed are dropped from
' the grid, and label_NumOfFiles is kept equal to the grid's row count.
Imports System.IO

Public Class Form1


    ''' <summary>
    ''' The buffer is 1,024,000 bytes, so a file is processed in chunks of at most that size.
    ''' </summary>
    Public Const iBufferLength = 1024 * 1000 'configures the size of the buffer

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub button_SelectFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_SelectFiles.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Me.insertSelectedFilesIntoGrid()

        End If
    End Sub

    ''' <summary>
    ''' The duplicate check is an exact string comparison against column 0. Rows are added while the
    ''' selection is scanned, so a path repeated within one selection is caught too.
    ''' </summary>
    Private Sub insertSelectedFilesIntoGrid()

        Dim isAlreadyInGrid = False
        For i As Integer = 0 To OpenFileDialog1.FileNames.Length - 1
            ' Without this reset, one duplicate would block every later file in the same
            ' selection.
            isAlreadyInGrid = False 'must be reset
            Dim filename = OpenFileDialog1.FileNames(i)

            For j = 0 To DataGridView1.Rows.Count - 1
                If filename = CStr(DataGridView1.Rows(j).Cells(0).Value) Then
                    isAlreadyInGrid = True
                    Exit For
                End If
            Next

            If isAlreadyInGrid Then
                'do nothing

            Else
                'add to list
                DataGridView1.Rows.Add(OpenFileDialog1.FileNames(i))

            End If
        Next
        updateStatusLine()
    End Sub

    Private Sub Button_KillFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_KillFiles.Click
        If DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("There are no file(s) to delete. The grid is empty.", "Error!")
            Exit Sub

        ElseIf Windows.Forms.MessageBox.Show("Are you sure you want to permanently remove the files in the grid ?", "Delete for Ever!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            killTheFiles()

        End If
    End Sub

    ''' <summary>
    ''' index only advances when a delete fails, because RemoveAt shifts the next row into the
    ''' current slot. For example, with rows A, B and C: A succeeds and B moves to 0, B fails and
    ''' index becomes 1, then C is processed at 1. Failed files stay listed.
    ''' </summary>
    Private Sub killTheFiles()

        Dim index As Integer = 0
        Do While index < DataGridView1.Rows.Count
            Dim filename As String = DataGridView1.Rows(index).Cells(0).Value
            If killFile(filename) = True Then
                DataGridView1.Rows.RemoveAt(index) 'if successful
            Else
                index = index + 1
            End If
        Loop

        updateStatusLine()

    End Sub

    ''' <summary>
    ''' Any exception from opening, overwriting, renaming or deleting lands in the Catch, so the
    ''' result is False. The Finally always restores the cursor.
    ''' </summary>
    Private Function killFile(ByVal filename As String) As Boolean
        'function returns true if successfully, otherwise false

        killFile = True 'default value

        Try

            ' The file is opened for ReadWrite, so a read-only or locked file fails here before
            ' anything is overwritten.
            Using fsStream As New FileStream(filename, FileMode.Open, FileAccess.ReadWrite)

                Cursor.Current = Cursors.WaitCursor

                Dim fileInfo As FileInfo
                fileInfo = New FileInfo(filename)

                Dim stLength As Long = fileInfo.Length
                Dim stPos As Long = 0

                Dim pbyBuff(iBufferLength - 1) As Byte

                ' The loop really ends when Read returns 0. For example, a 2,500,000-byte file is
                ' handled as chunks of 1,024,000, 1,024,000 and 452,000 bytes.
                Do While (stLength >= 0)

                Dim nRead As Integer = fsStream.Read(pbyBuff, 0, iBufferLength)
                If nRead = 0 Then
                    Exit Do
                End If


                If radioButton_RandomData.Checked Then

                    Dim rand As New Random
                    ' NextBytes fills the whole buffer, but only the first nRead bytes are written
                    ' below.
                    rand.NextBytes(pbyBuff)

                ElseIf radioButton_Blanks.Checked Then

                    For i As Integer = 0 To nRead - 1
                        pbyBuff(i) = 0 'sets all bytes to blank - (0 = null byte)
                    Next

                Else
                    'ASCII
                    For i As Integer = 0 To nRead - 1
                        ' numericUpDown2 runs from 0 to 255, so the code always fits in one byte.
                        pbyBuff(i) = Convert.ToByte(numericUpDown2.Value)
                    Next

                End If

                ' numericUpDown1 sets the number of passes over each chunk. The Read above
                ' advanced the stream position, so each pass seeks back to stPos first. After the
                ' last write, the position is stPos + nRead, where the next Read continues.
                For i As Integer = 0 To numericUpDown1.Value - 1
                    fsStream.Seek(stPos, SeekOrigin.Begin)
                    fsStream.Write(pbyBuff, 0, nRead)
                Next

                stPos += nRead
                stLength -= nRead
            Loop
        End Using


        Dim datafilename = ""


            ' The new name is made only of digits 0 to 8 and is myFile.Length plus 0 to 8
            ' characters long. For example, "a.txt" with len = 3 gives an 8-digit name. The loop
            ' retries until no file of that name exists in the folder.
            Do

                Dim newrand = New Random
                datafilename = ""
                Dim myFile As String = System.IO.Path.GetFileName(filename)
                Dim myPath As String = System.IO.Path.GetDirectoryName(filename)

                Dim len = newrand.Next(9)
                For i = 0 To (myFile.Length + (len - 1))
                    datafilename = datafilename + (newrand.Next(9)).ToString
                Next

                datafilename = myPath + "\" + datafilename

            Loop While System.IO.File.Exists(datafilename)

            ' The file is moved to the random name before it is deleted, so the name it is deleted
            ' under is not the original one.
            System.IO.File.Move(filename, datafilename)
            System.IO.File.Delete(datafilename)


            ' Leaving here keeps the default True; the Finally block still runs.
            Exit Function


        Catch
            killFile = False 'failed
        Finally

            Cursor.Current = Cursors.Default
        End Try

    End Function

    Private Sub updateStatusLine()
        ' The label shows the current number of rows in the grid.
        label_NumOfFiles.Text = DataGridView1.Rows.Count.ToString
    End Sub

    ''' <summary>
    ''' Each removed row, including those removed by killTheFiles, refreshes the count.
    ''' </summary>
    Private Sub dataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        updateStatusLine()
    End Sub

    Private Sub button_ClearGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_ClearGrid.Click
        DataGridView1.Rows.Clear()
        updateStatusLine()
    End Sub

    Private Sub numericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numericUpDown2.ValueChanged
        ' The code chosen in numericUpDown2 is shown as its character next to the control.
        label_letter.Text = (Convert.ToChar(Convert.ToInt32(numericUpDown2.Value))).ToString
    End Sub

    Private Sub radioButton_ASCII_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton_ASCII.CheckedChanged

        ' The code picker and its preview are only enabled while the ASCII option is selected.
        numericUpDown2.Enabled = radioButton_ASCII.Checked
        label_letter.Enabled = radioButton_ASCII.Checked

    End Sub

    Private Sub splitContainer1_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs)

    End Sub

    ''' <summary>
    ''' The same checks as the other remove handlers: refuse on an empty grid, otherwise ask for Yes
    ''' before calling killTheFiles.
    ''' </summary>
    Private Sub removeFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("There are no files to delete. The grid is empty.", "Error!")
            Exit Sub

        ElseIf Windows.Forms.MessageBox.Show("Are you sure you want to permanently remove the file(s) in the grid ?", "Delete for Ever!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            killTheFiles()

        End If

    End Sub


    ''' <summary>
    ''' Same flow as the Select Files button.
    ''' </summary>
    Private Sub SelectFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFilesToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Me.insertSelectedFilesIntoGrid()

        End If
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        Process.Start("http://galdadex.weebly.com/any-file-remover.html")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub RemoveFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFilesToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("There are no file(s) to delete. The grid is empty.", "Error!")
            Exit Sub

        ElseIf Windows.Forms.MessageBox.Show("Are you sure you want to permanently remove the files in the grid ?", "Delete for Ever!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            killTheFiles()

        End If
    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        DataGridView1.Rows.Clear()
        updateStatusLine()
    End Sub

    ''' <summary>
    ''' A second menu entry with the same flow as the Select Files button.
    ''' </summary>
    Private Sub SelectFilesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFilesToolStripMenuItem1.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Me.insertSelectedFilesIntoGrid()

        End If
    End Sub
End Class
