Imports System.IO
Imports KeyMux.My

''' <summary>Go and the word list: making, highlighting, copying and exporting words.</summary>
Public Class WordTests
    ''' <summary>Base word "base", separator "-", keywords b and a enabled and c not.</summary>
    Private Function Ready() As Form1
        ' Ready fills the default Form1 instance that Run's Fresh just created.
        Dim f1 = MyProject.Forms.Form1
        f1.BaseBoxF1.Text = "base"
        f1.SeparateBoxF1.Text = "-"
        For Each word As String In {"b", "a", "c"}
            ' Add returns the new item, so its Checked flag is set in the same statement. The
            ' order b, a, c is the keyword order that the expected word lists follow.
            f1.ListView1.Items.Add(word).Checked = word <> "c"
        Next
        Return f1
    End Function

    Private Function Words() As String()
        ' ListView3 holds the words that Go produces.
        Return Texts(MyProject.Forms.Form1.ListView3)
    End Function

    <Fact>
    Public Sub GoMakesWordsInEachCombinationAndSorts()
        Run(Sub()
                Dim f1 = Ready()
                ' Firing the timer's tick directly runs the check that enables GoButton1 without
                ' waiting for the interval.
                Fire(f1.GoKeyT1, "OnTick")
                Assert.True(f1.GoButton1.Enabled)
                Fire(f1.GoButton1, "OnClick")
                ' By default each checked keyword gives base-separator-keyword and
                ' keyword-separator-base, in ListView1's order, and the unchecked c gives nothing.
                Assert.Equal({"base-b", "b-base", "base-a", "a-base"}, Words())

                f1.RadioButton1a.Checked = True
                f1.CheckBox1.Checked = True
                Fire(f1.GoButton1, "OnClick")
                ' With RadioButton1a and CheckBox1, only the base-first form remains, and base-a
                ' now comes before base-b even though b is first in ListView1.
                Assert.Equal({"base-a", "base-b"}, Words())

                f1.RadioButton1b.Checked = True
                f1.RadioButton2b.Checked = True
                f1.SeparateBoxF1.Text = ""
                Fire(f1.GoButton1, "OnClick")
                ' RadioButton1b and RadioButton2b with an empty separator give keyword then base
                ' with nothing between them, in ListView1's order b, a.
                Assert.Equal({"bbase", "abase"}, Words())
            End Sub)
    End Sub

    <Fact>
    Public Sub GoNeedsABaseWordWithoutIllegalCharactersAndAnEnabledKeyword()
        Run(Sub()
                Dim f1 = Ready()
                Dim labels = {f1.ToolStripStatusLabel2, f1.ToolStripStatusLabel4, f1.ToolStripStatusLabel1}
                ' An empty base shows only ToolStripStatusLabel2. A base containing a backslash
                ' shows only ToolStripStatusLabel4.
                For Each c In {New With {.Base = "", .Shown = 0}, New With {.Base = "ba\se", .Shown = 1}}
                    f1.BaseBoxF1.Text = c.Base
                    Fire(f1.GoKeyT1, "OnTick")
                    Assert.False(f1.GoButton1.Enabled)
                    ' For Shown = 0 the expected flags are {True, False, False}. For Shown = 1
                    ' they are {False, True, False}.
                    Assert.Equal({c.Shown = 0, c.Shown = 1, False}, labels.Select(Function(l) l.Available))
                Next
                f1.BaseBoxF1.Text = "base"
                ' With a valid base but every keyword unchecked, only ToolStripStatusLabel1 shows.
                Fire(f1.DisableAllToolStripMenuItem, "OnClick")
                Fire(f1.GoKeyT1, "OnTick")
                Assert.False(f1.GoButton1.Enabled)
                Assert.Equal({False, False, True}, labels.Select(Function(l) l.Available))
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectedWordIsHighlightedAndUnhighlighted()
        Run(Sub()
                Dim f1 = Ready()
                Fire(f1.GoButton1, "OnClick")
                Fire(f1.HighlightWordToolStripMenuItem, "OnClick")
                ' With nothing selected, highlighting changes no item's colour.
                Assert.All(f1.ListView3.Items.Cast(Of ListViewItem), Sub(i) Assert.Equal(f1.ListView3.BackColor, i.BackColor))
                ' After the default Go, item 1 is "b-base".
                Pick(f1.ListView3, 1)
                Fire(f1.HighlightWordToolStripMenuItem, "OnClick")
                Assert.Equal(Color.FromArgb(255, 192, 192), f1.ListView3.Items(1).BackColor)
                Fire(f1.UnhighlightWordToolStripMenuItem, "OnClick")
                Assert.Equal(f1.ListView3.BackColor, f1.ListView3.Items(1).BackColor)
                Fire(f1.HighlightWordToolStripMenuItem, "OnClick")
                ' UnhighlightAll clears a highlight just as UnhighlightWord does.
                Fire(f1.UnhighlightAllToolStripMenuItem, "OnClick")
                Assert.Equal(f1.ListView3.BackColor, f1.ListView3.Items(1).BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub CopyWordPutsTheSelectedWordOnTheClipboard()
        Run(Sub()
                Dim f1 = Ready()
                Fire(f1.GoButton1, "OnClick")
                ' Item 2 of the default word list is "base-a".
                Pick(f1.ListView3, 2)
                Fire(f1.CopyWordToolStripMenuItem, "OnClick")
                Assert.Equal("base-a", Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesEveryWordToATextFileInTheExportFolder()
        Run(Sub()
                Dim f1 = Ready()
                Dim folder As String = Path.GetDirectoryName(f1.settingsxml0)
                ' Exporting into the test's own application folder keeps the file inside the
                ' folder that the next Fresh deletes.
                SetSetting("Set03", folder)
                Fire(f1.MenuItems1, "OnTick")
                ' With ListView3 still empty, the MenuItems1 tick leaves Export disabled.
                Assert.False(f1.ExportToolStripMenuItem.Enabled)
                Fire(f1.GoButton1, "OnClick")
                Fire(f1.MenuItems1, "OnTick")
                Assert.True(f1.ExportToolStripMenuItem.Enabled)
                ' Answer types "words" into the save dialog's editable combo box and clicks Save.
                Answer(DialogResult.OK, Sub() Fire(f1.ExportToolStripMenuItem, "OnClick"), "words")
                ' The file must hold every word of ListView3, one per line, in the list's order.
                Assert.Equal(Words(), File.ReadAllLines(Path.Combine(folder, "words.txt")))
            End Sub)
    End Sub
End Class
