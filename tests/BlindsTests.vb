Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' Drives the program as a user does: the main window's Blinds button opens the dialog with ShowDialog.
Public Class BlindsTests
    Implements IDisposable

    ''' <summary>
    ''' Default form instance from My.Forms, so each step of a test drives the same window until
    ''' Dispose closes it.
    ''' </summary>
    Private ReadOnly Main As Global.Holdem.Holdem = Global.Holdem.My.MyProject.Forms.Holdem
    ''' <summary>
    ''' Built from the folder of the assembly that holds Holdem, the folder BlindUp's
    ''' Stuff\blinds.xml path is expected to resolve to.
    ''' </summary>
    Private ReadOnly BlindsFile As String = Path.Combine(Path.GetDirectoryName(GetType(Global.Holdem.Holdem).Assembly.Location), "Stuff", "blinds.xml")

    ' Writes the levels a test starts from, with their schema as OK writes them, then opens the main window on them.
    Private Sub WriteLevels(ByVal ParamArray blinds As Integer())
        Dim ds As New DataSet("NewDataSet")
        Dim t As DataTable = ds.Tables.Add("Blind")
        t.Columns.Add("SmallBlind", GetType(Integer))
        t.Columns.Add("BigBlind", GetType(Integer))
        ' Arguments are taken in pairs, so WriteLevels(5, 10, 10, 20) writes rows 5/10 and 10/20;
        ' an odd count has no partner for its last value.
        For i As Integer = 0 To blinds.Length - 1 Step 2
            t.Rows.Add(blinds(i), blinds(i + 1))
        Next
        ' Writing the schema keeps both columns typed Integer when the file is read back, which
        ' SavedLevels checks.
        ds.WriteXml(BlindsFile, XmlWriteMode.WriteSchema)
        ' Show raises Load when the window first appears, and Load calls BlindUp, so the label
        ' reflects the file just written.
        Main.Show()
    End Sub

    Private Function SavedLevels() As String
        Dim ds As New DataSet
        ds.ReadXml(BlindsFile)
        Dim t As DataTable = ds.Tables("Blind")
        Assert.Equal(GetType(Integer), t.Columns("SmallBlind").DataType)
        ' Each row becomes small/big joined by spaces, e.g. "7/10 10/20"; a table with no rows
        ' gives "".
        Return String.Join(" ", t.Rows.Cast(Of DataRow).Select(Function(r) r("SmallBlind") & "/" & r("BigBlind")))
    End Function

    ' Clicks the Blinds button and runs the steps inside the modal dialog, which they must close.
    Private Sub InDialog(ByVal steps As Action(Of Global.Holdem.Blinds1))
        Dim failure As Exception = Nothing
        ' Queued before the click, so it runs only once ShowDialog's modal loop processes messages
        ' and the dialog is already open.
        Main.BeginInvoke(New MethodInvoker(
            Sub()
                ' Single throws if no dialog or more than one is open.
                Dim d As Global.Holdem.Blinds1 = Application.OpenForms.OfType(Of Global.Holdem.Blinds1)().Single()
                Try
                    steps(d)
                Catch ex As Exception
                    failure = ex
                    ' Closing the dialog on failure lets ShowDialog and PerformClick return
                    ' instead of leaving the test waiting.
                    d.Close()
                End Try
            End Sub))
        Main.Blinds_Button.PerformClick()
        ' Raised only after the dialog has returned, carrying the original failure as its inner
        ' exception.
        If failure IsNot Nothing Then Throw New Exception("in the dialog", failure)
    End Sub

    Private Sub TypeIn(ByVal d As Global.Holdem.Blinds1, ByVal column As Integer, ByVal row As Integer, ByVal text As String)
        d.DataGridView1.CurrentCell = d.DataGridView1(column, row)
        ' Passing True selects the cell's contents, so the text set next replaces the value
        ' instead of adding to it.
        d.DataGridView1.BeginEdit(True)
        ' The text sits in the editor only; the button clicked afterwards decides whether it
        ' reaches the file.
        d.DataGridView1.EditingControl.Text = text
    End Sub

    <Fact>
    Public Sub MainWindowShowsFirstLevel_DialogListsLevelsAndNavigatorMoves()
        WriteLevels(5, 10, 10, 20)
        Assert.Equal("Blinds: 5/10", Main.BlindsLabel.Text)
        InDialog(Sub(d)
                     ' Column 1, row 1 is the big blind of the second level.
                     Assert.Equal(20, d.DataGridView1(1, 1).Value)
                     Assert.Equal("of 2", d.BindingNavigatorCountItem.Text)
                     d.BindingNavigatorMoveLastItem.PerformClick()
                     Assert.Equal(1, d.DataGridView1.CurrentCell.RowIndex)
                     d.Cancel_Button.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub OkSavesChangeWithSchema_MainWindowAndDialogShowIt()
        WriteLevels(5, 10, 10, 20)
        InDialog(Sub(d)
                     TypeIn(d, 0, 0, "7")
                     d.OK_Button.PerformClick()
                 End Sub)
        ' Only the first small blind changed from 5 to 7.
        Assert.Equal("7/10 10/20", SavedLevels())
        ' The main window's label now shows the edited first level.
        Assert.Equal("Blinds: 7/10", Main.BlindsLabel.Text)
        InDialog(Sub(d)
                     Assert.Equal(7, d.DataGridView1(0, 0).Value)
                     d.Cancel_Button.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CancelLeavesFileAsItWas()
        WriteLevels(5, 10)
        ' Comparing raw bytes detects any rewrite of the file, not only a changed value.
        Dim before As Byte() = File.ReadAllBytes(BlindsFile)
        InDialog(Sub(d)
                     TypeIn(d, 0, 0, "7")
                     d.Cancel_Button.PerformClick()
                 End Sub)
        Assert.Equal(before, File.ReadAllBytes(BlindsFile))
    End Sub

    <Fact>
    Public Sub TextInBlindCellIsRefused()
        WriteLevels(5, 10)
        InDialog(Sub(d)
                     TypeIn(d, 0, 0, "abc")
                     d.OK_Button.PerformClick()
                 End Sub)
        ' "abc" cannot be stored in the Integer column, so the saved level keeps 5/10.
        Assert.Equal("5/10", SavedLevels())
    End Sub

    <Fact>
    Public Sub NavigatorAddNewAddsLevel()
        WriteLevels(5, 10)
        InDialog(Sub(d)
                     d.BindingNavigatorAddNewItem.PerformClick()
                     ' The added level is row 1, after the existing 5/10.
                     TypeIn(d, 0, 1, "10")
                     TypeIn(d, 1, 1, "20")
                     d.OK_Button.PerformClick()
                 End Sub)
        Assert.Equal("5/10 10/20", SavedLevels())
    End Sub

    <Fact>
    Public Sub NavigatorDeleteRemovesLevel_EmptyTableShowsNone()
        WriteLevels(5, 10, 10, 20, 25, 50)
        InDialog(Sub(d)
                     ' Moving to row 1 makes the delete remove the middle level, 10/20.
                     d.BindingNavigatorMoveNextItem.PerformClick()
                     d.BindingNavigatorDeleteItem.PerformClick()
                     d.OK_Button.PerformClick()
                 End Sub)
        Assert.Equal("5/10 25/50", SavedLevels())
        ' Deleting the last level leaves the grid on its empty new row, which is no level.
        InDialog(Sub(d)
                     d.BindingNavigatorMoveLastItem.PerformClick()
                     d.BindingNavigatorDeleteItem.PerformClick()
                     d.OK_Button.PerformClick()
                 End Sub)
        Assert.Equal("5/10", SavedLevels())
        InDialog(Sub(d)
                     ' With one level left, the current row is 0, so this deletes it.
                     d.BindingNavigatorDeleteItem.PerformClick()
                     d.OK_Button.PerformClick()
                 End Sub)
        Assert.Equal("", SavedLevels())
        Assert.Equal("Blinds: none", Main.BlindsLabel.Text)
    End Sub

    ''' <summary>
    ''' Closing the shared window after each test lets the next one open it again on its own levels.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

End Class
