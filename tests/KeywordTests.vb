Imports KeyMux.My

''' <summary>The main window's keyword list: adding, the Keyword menu, Save and Load.</summary>
Public Class KeywordTests
    ''' <summary>
    ''' Item texts of Form1's keyword list, in list order.
    ''' </summary>
    Private Function Keywords() As String()
        Return Texts(MyProject.Forms.Form1.ListView1)
    End Function

    ''' <summary>
    ''' Sets the add box and fires KeywordsT1, the check that drives AddButton1 and
    ''' ToolStripStatusLabel3.
    ''' </summary>
    Private Sub Type(ByVal word As String)
        Dim f1 = MyProject.Forms.Form1
        f1.AddBoxF1.Text = word
        Fire(f1.KeywordsT1, "OnTick")
    End Sub

    <Fact>
    Public Sub AddingKeywordsEnablesThemWhenSet006Says()
        Run(Sub()
                Dim f1 = MyProject.Forms.Form1
                Type("alpha")
                Assert.True(f1.AddButton1.Enabled)
                Fire(f1.AddButton1, "OnClick")
                ' Set06 changes only later adds: "alpha", added before, stays unchecked while
                ' "beta" is checked.
                SetSetting("Set06", "1")
                Type("beta")
                ' Enter in the add box adds the word just as the button does.
                Fire(f1.AddBoxF1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal({"alpha", "beta"}, Keywords())
                Assert.False(f1.ListView1.Items(0).Checked)
                Assert.True(f1.ListView1.Items(1).Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShortIllegalOrListedKeywordIsNotAdded()
        Run(Sub()
                Dim f1 = MyProject.Forms.Form1
                ' A one-letter word disables Add but shows no illegal-character label; a quote
                ' shows the label; Enter adds nothing in either case.
                Type("a")
                Assert.False(f1.AddButton1.Enabled)
                Assert.False(f1.ToolStripStatusLabel3.Available)
                Fire(f1.AddBoxF1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Type("al""pha")
                Assert.False(f1.AddButton1.Enabled)
                Assert.True(f1.ToolStripStatusLabel3.Available)
                Fire(f1.AddBoxF1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Empty(Keywords())

                Type("alpha")
                ' The label hides again as soon as the text is legal.
                Assert.False(f1.ToolStripStatusLabel3.Available)
                Fire(f1.AddButton1, "OnClick")
                ' A second add of the same word is refused with one message, so the list still
                ' holds a single "alpha".
                Answer(DialogResult.OK, Sub() Fire(f1.AddButton1, "OnClick"))
                Assert.Equal({"The selected word is already listed."}, Answers)
                Assert.Equal({"alpha"}, Keywords())
            End Sub)
    End Sub

    <Fact>
    Public Sub KeywordMenuRemovesDeletesEnablesAndChangesCase()
        Run(Sub()
                Dim f1 = MyProject.Forms.Form1
                f1.ListView1.Items.AddRange({New ListViewItem("one"), New ListViewItem("tWo"), New ListViewItem("Three")})
                ' With nothing selected, Remove leaves all three items.
                Fire(f1.RemoveKeyContextMenuItem2, "OnClick")
                Assert.Equal(3, Keywords().Length)
                Pick(f1.ListView1, 0)
                Fire(f1.RemoveKeyToolStripMenuItem, "OnClick")
                Assert.Equal({"tWo", "Three"}, Keywords())

                Fire(f1.EnableAllToolStripMenuItem, "OnClick")
                Assert.Equal(2, f1.ListView1.CheckedItems.Count)
                Fire(f1.DisableAllContextMenuItem2, "OnClick")
                Assert.Equal(0, f1.ListView1.CheckedItems.Count)

                ' First Upper raises only the first letter: "tWo" becomes "TWo" and "Three" is
                ' unchanged; the later commands change the whole word.
                Fire(f1.FirstUpperToolStripMenuItem, "OnClick")
                Assert.Equal({"TWo", "Three"}, Keywords())
                Fire(f1.LowercaseContextMenuItem2, "OnClick")
                Assert.Equal({"two", "three"}, Keywords())
                Fire(f1.UppercaseToolStripMenuItem, "OnClick")
                Assert.Equal({"TWO", "THREE"}, Keywords())

                ' No keeps the list and Yes clears it, each after one prompt, so two prompts are
                ' recorded.
                Answer(DialogResult.No, Sub() Fire(f1.DeleteAllKeyToolStripMenuItem, "OnClick"))
                Assert.Equal(2, Keywords().Length)
                Answer(DialogResult.Yes, Sub() Fire(f1.DelAllKeyContextMenuItem2, "OnClick"))
                Assert.Empty(Keywords())
                Assert.Equal(2, Answers.Count)
                f1.ListView1.Items.Add("four")
                ' With Set05 "1", Delete All clears the list without a prompt, as the unchanged
                ' count of two shows.
                SetSetting("Set05", "1")
                Fire(f1.DeleteAllKeyToolStripMenuItem, "OnClick")
                Assert.Empty(Keywords())
                Assert.Equal(2, Answers.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveKeywordsThenLoadLastKeywordsBringsTheListBack()
        Run(Sub()
                Dim f1 = MyProject.Forms.Form1
                ' The MenuItems1 tick enables Save only while the list has items.
                Fire(f1.MenuItems1, "OnTick")
                Assert.False(f1.SaveToolStripMenuItem.Enabled)
                f1.ListView1.Items.Add("alpha")
                f1.ListView1.Items.Add("beta")
                Fire(f1.MenuItems1, "OnTick")
                Assert.True(f1.SaveToolStripMenuItem.Enabled)
                Answer(DialogResult.OK, Sub() Fire(f1.SaveToolStripMenuItem, "OnClick"))
                Assert.Equal({"Saved..."}, Answers)
                ' Save stores the list in Set13 joined with commas in list order; ReadSettings
                ' reloads it so set013 can be checked.
                B02_Read.ReadSettings()
                Assert.Equal("alpha,beta", B02_Read.set013)

                f1.ListView1.Items.Clear()
                ' "other" is there so the load result shows that the list is replaced, not merged.
                f1.ListView1.Items.Add("other")
                ' Form1_Load enables Load Last Keywords once Set13 holds a list.
                f1.LoadToolStripMenuItem.Enabled = True
                Fire(f1.LoadToolStripMenuItem, "OnClick")
                Assert.Equal({"alpha", "beta"}, Keywords())
            End Sub)
    End Sub
End Class
