<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in its own empty working folder, where the forms keep ATH.txt.
''' </summary>
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test class instance gets its own randomly named folder under the temp path, so tests
    ''' cannot see each other's saved tables.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The private shared sourceDir field of fclsATH is read by reflection, and "ATH.txt" is
    ''' appended with no separator, so tests write and delete the file path built from that field.
    ''' </summary>
    Private ReadOnly athFile As String = CStr(GetType(fclsATH).GetField("sourceDir", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)) & "ATH.txt"

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Switching the working folder makes any relative path, including one built from
        ' sourceDir, resolve inside the fresh folder.
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The process leaves the folder before deleting it, since Windows can refuse to delete a
        ' folder that is the current directory.
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Writes the saved layout: four header lines, the names, "~", the scores.</summary>
    Private Sub Save(ByVal names As String(), ByVal scores As String())
        ' No trailing newline is written, so names Ann and Bob with scores 900 and 850 give "1",
        ' "2", "3", "4" on their own lines and then "| Ann| Bob~| 900| 850".
        File.WriteAllText(athFile, "1" & vbCrLf & "2" & vbCrLf & "3" & vbCrLf & "4" & vbCrLf &
            String.Concat(names.Select(Function(n) "| " & n)) & "~" & String.Concat(scores.Select(Function(s) "| " & s)))
    End Sub

    ''' <summary>A table made as the game makes it before it shows.</summary>
    Private Shared Function Loaded() As fclsATH
        Dim ath As New fclsATH
        ath.LoadATH()
        ath.LineUpScores()
        Return ath
    End Function

    ''' <summary>The texts of one column, ranks 1 to 10.</summary>
    Private Shared Function Column(ByVal ath As fclsATH, ByVal kind As String) As String()
        ' Ranks are formatted with two digits, so rank 3 of kind "athScore" reads the control
        ' named athScore03.
        Return Enumerable.Range(1, 10).Select(Function(rank) ath.Controls(kind & rank.ToString("00")).Text).ToArray()
    End Function

    ''' <summary>Shows the table with a new score, answering the name box with name, or Cancel for Nothing.</summary>
    Private Shared Sub ShowOffering(ByVal ath As fclsATH, ByVal score As Short, ByVal name As String)
        ath.Trigger = score
        ath.NewMember = True
        ' The name prompt is expected to open modally while Show runs. This Windows Forms timer
        ' still ticks inside that dialog's message loop, and it is what answers the prompt.
        Using answer As New Timer With {.Interval = 100}
            AddHandler answer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Your Score is an All Time High !!!")
                    ' Ticks that come before the prompt has appeared do nothing and wait for the
                    ' next interval.
                    If box Is Nothing Then Return
                    ' Stopping first makes the prompt get answered only once.
                    answer.Stop()
                    If name Is Nothing Then
                        box.CancelButton.PerformClick()
                    Else
                        box.Controls.OfType(Of TextBox)().Single().Text = name
                        box.AcceptButton.PerformClick()
                    End If
                End Sub
            answer.Start()
            ath.Show()
        End Using
    End Sub

    <Fact>
    Public Sub TableShowsTheSavedListAndZerosWithoutOne()
        Save({"Ann", "Bob", "Cy"}, {"900", "850", "700"})
        Using ath = Loaded()
            ' Ranks with no saved entry show a blank name and a score of "0", and Trigger equals
            ' the tenth score, here 0.
            Assert.Equal({"Ann", "Bob", "Cy", "", "", "", "", "", "", ""}, Column(ath, "athName"))
            Assert.Equal({"900", "850", "700", "0", "0", "0", "0", "0", "0", "0"}, Column(ath, "athScore"))
            Assert.Equal(0S, ath.Trigger)
        End Using

        ' An empty file and a missing file must both load as ten zero scores.
        For Each emptied In {True, False}
            If emptied Then File.WriteAllText(athFile, "") Else File.Delete(athFile)
            Using ath = Loaded()
                Assert.All(Column(ath, "athScore"), Sub(score) Assert.Equal("0", score))
            End Using
        Next
    End Sub

    <Theory>
    <InlineData(750S, 4)>
    <InlineData(900S, 3)>
    Public Sub NewScoreGoesInAtItsRankAndIsSaved(ByVal score As Short, ByVal rank As Integer)
        ' With 750 the new entry lands at rank 4, below 800. With 900 it lands at rank 3, below
        ' the existing 900, so a tie ranks under the older score.
        Dim names As New List(Of String) From {"P1", "P2", "P3", "P4", "P5", "P6", "P7", "P8", "P9", "P10"}
        Dim scores As New List(Of String) From {"1000", "900", "800", "700", "600", "500", "400", "300", "200", "100"}
        Save(names.ToArray(), scores.ToArray())
        ' The expected name is the offered name cut to its first 20 characters.
        names.Insert(rank - 1, "A name longer than t")
        scores.Insert(rank - 1, score.ToString())

        Using ath = Loaded()
            ShowOffering(ath, score, "A name longer than twenty characters")
            Assert.Equal(names.Take(10), Column(ath, "athName"))
            Assert.Equal(scores.Take(10), Column(ath, "athScore"))
            Assert.Equal(Color.Yellow, ath.Controls("athName" & rank.ToString("00")).BackColor)
            Assert.Equal(Color.Yellow, ath.Controls("athScore" & rank.ToString("00")).BackColor)
            ' Inserting pushes 100 off the list, leaving 200 as the tenth score and so the new
            ' Trigger.
            Assert.Equal(200S, ath.Trigger)
        End Using
        ' A second table loaded from the file proves the insertion was saved.
        Using again = Loaded()
            Assert.Equal(names.Take(10), Column(again, "athName"))
            Assert.Equal(scores.Take(10), Column(again, "athScore"))
        End Using
    End Sub

    <Fact>
    Public Sub BlankNamesReadBackInTheirOwnSlots()
        Save({"Ann", "Bob"}, {"900", "800"})
        Using ath = Loaded()
            ' Cancelling the prompt still stores the score with a blank name.
            ShowOffering(ath, 950S, Nothing)
        End Using
        Using again = Loaded()
            ' The blank name keeps its own slot on reload, and the saved names do not shift up
            ' into it.
            Assert.Equal({"", "Ann", "Bob", "", "", "", "", "", "", ""}, Column(again, "athName"))
            Assert.Equal({"950", "900", "800", "0", "0", "0", "0", "0", "0", "0"}, Column(again, "athScore"))
        End Using
    End Sub

    <Fact>
    Public Sub HelpShowsItsTabsAndTexts()
        Using help As New fclsHelp
            help.Show()
            Dim tabs = CType(help.Controls.Find("TabControl1", True).Single(), TabControl)
            Assert.Equal({"General", "How To Play ...", "Why So Many Colors?", "advertisement"}, tabs.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text))
            Assert.Contains("comes WITHOUT ANY WARRANTY whatsoever.", help.Controls.Find("Label1", True).Single().Text)
            Assert.StartsWith(" This is a deceptively simple game", help.Controls.Find("Label2", True).Single().Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseEnterAndEscCloseEachDialog()
        ' ProcessDialogKey is protected, so it is called by reflection to act as if Enter or
        ' Escape were pressed on the form.
        Dim processDialogKey = GetType(Form).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each make In New Func(Of Form)() {Function() Loaded(), Function() New fclsHelp}
            For Each key In {Keys.None, Keys.Enter, Keys.Escape}
                ' A new form is made for each key, because closing disposes the previous one.
                Dim dialog = make()
                dialog.Show()
                If key = Keys.None Then
                    CType(dialog.Controls.Find("btnClose", True).Single(), Button).PerformClick()
                Else
                    processDialogKey.Invoke(dialog, New Object() {key})
                End If
                ' A form opened with Show is disposed when it closes, so IsDisposed shows that the
                ' button or key closed it.
                Assert.True(dialog.IsDisposed, dialog.Name & " stays open after " & key.ToString())
            Next
        Next
    End Sub
End Class
