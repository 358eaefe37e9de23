Imports System.IO
Imports KeyMux.My

''' <summary>Keyword groups, made and changed in Preferences and Form3, used by Form1's Group menu.</summary>
Public Class GroupTests
    ''' <summary>Opens Preferences from the main window and creates a group through New (Form3).</summary>
    Private Function NewGroup(ByVal name As String) As Preferences1
        ' Preferences1 is the single My.Forms instance, so the menu is clicked only while it is
        ' hidden; a second NewGroup call adds to the same window's group list instead of reopening
        ' it.
        Dim p = MyProject.Forms.Preferences1
        If Not p.Visible Then Fire(MyProject.Forms.Form1.PreferencesToolStripMenuItem, "OnClick")
        Fire(p.NewButtonC1, "OnClick")
        Dim f3 = MyProject.Forms.Form3
        f3.AddBoxF1.Text = name
        ' Create's enabled state is set by the ValidT1 tick rather than by typing, so the tick is
        ' fired directly before the button is checked.
        Fire(f3.ValidT1, "OnTick")
        Assert.True(f3.CreateButton1.Enabled)
        ' After Create, the group appears in ListViewC1 and in settingsxml2, and Form3 is hidden,
        ' as NewCreatesAGroupInGroupData1 asserts.
        Fire(f3.CreateButton1, "OnClick")
        Return p
    End Function

    Private Sub AddKeyword(ByVal p As Preferences1, ByVal word As String)
        AddKeywordRule(p, word, True)
        Fire(p.AddButton1, "OnClick")
    End Sub

    ''' <summary>
    ''' A missing file reads as "", so DoesNotContain checks pass before anything is saved, and
    ''' Contains checks fail on the assertion instead of throwing.
    ''' </summary>
    Private Function FileText(ByVal path As String) As String
        Return If(File.Exists(path), File.ReadAllText(path), "")
    End Function

    <Fact>
    Public Sub NewCreatesAGroupInGroupData1()
        Run(Sub()
                Dim p = NewGroup("Colors")
                Assert.Equal("Colors", p.ListViewC1.Items(0).Text)
                Assert.Contains("<gName>Colors</gName>", FileText(MyProject.Forms.Form1.settingsxml2))
                Assert.False(MyProject.Forms.Form3.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub GroupNameTooShortIllegalOrTakenKeepsCreateDisabled()
        Run(Sub()
                NewGroup("Colors")
                Fire(MyProject.Forms.Preferences1.NewButtonC1, "OnClick")
                Dim f3 = MyProject.Forms.Form3
                ' "ab" is too short, "a.bc" holds a dot and "Colors" is already taken; the name is
                ' passed as the assertion message so a failure shows which case broke.
                For Each name As String In {"ab", "a.bc", "Colors"}
                    f3.AddBoxF1.Text = name
                    Fire(f3.ValidT1, "OnTick")
                    Assert.False(f3.CreateButton1.Enabled, name)
                Next
                Assert.True(f3.ToolStripStatusLabel2.Visible)
                ' A slash shows ToolStripStatusLabel1, a different label from the one visible
                ' after the cases above.
                f3.AddBoxF1.Text = "a/bc"
                Fire(f3.ValidT1, "OnTick")
                Assert.True(f3.ToolStripStatusLabel1.Visible)
                ' An unused legal name enables Create again, so a disabled state does not stick.
                f3.AddBoxF1.Text = "Shapes"
                Fire(f3.ValidT1, "OnTick")
                Assert.True(f3.CreateButton1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectedGroupIsRenamedThenDeletedWithItsKeywords()
        Run(Sub()
                Dim p = NewGroup("Colors")
                ' A group must be selected in ListViewC1 before a keyword is added; the keyword is
                ' written to settingsxml3, not settingsxml2.
                Pick(p.ListViewC1, 0)
                AddKeyword(p, "red")
                Assert.Contains("<kName>red</kName>", FileText(MyProject.Forms.Form1.settingsxml3))

                p.EditBoxF1.Text = "Colours"
                ' Rename follows the same pattern: C1EditT1's tick decides whether EditButtonC1 is
                ' enabled.
                Fire(p.C1EditT1, "OnTick")
                Assert.True(p.EditButtonC1.Enabled)
                Fire(p.EditButtonC1, "OnClick")
                Assert.Contains("<gName>Colours</gName>", FileText(MyProject.Forms.Form1.settingsxml2))

                ' Answer queues the Yes reply and Answers records each prompt text shown; deleting
                ' the group also drops its keywords from settingsxml3.
                Answer(DialogResult.Yes, Sub() Fire(p.DelButtonC1, "OnClick"))
                Assert.Equal({"Are you sure you want to delete this keyword group?"}, Answers)
                Assert.Equal(0, p.ListViewC1.Items.Count)
                Assert.DoesNotContain("Colours", FileText(MyProject.Forms.Form1.settingsxml2))
                Assert.DoesNotContain("red", FileText(MyProject.Forms.Form1.settingsxml3))
            End Sub)
    End Sub

    <Fact>
    Public Sub KeywordIsAddedToAGroupAndDeleted()
        Run(Sub()
                Dim p = NewGroup("Colors")
                Pick(p.ListViewC1, 0)
                AddKeyword(p, "red")
                AddKeyword(p, "blue")
                Assert.Equal(2, p.ListViewC2.Items.Count)

                Pick(p.ListViewC2, 0)
                ' Set09 is "1" for this deletion, and no reply is queued for it.
                SetSetting("Set09", "1")
                Fire(p.DelButtonC2, "OnClick")
                ' Deleting index 0 removes "red" from both the list and settingsxml3 and keeps
                ' "blue".
                Assert.Equal({"blue"}, Texts(p.ListViewC2))
                Assert.DoesNotContain("red", FileText(MyProject.Forms.Form1.settingsxml3))
                Assert.Contains("<kName>blue</kName>", FileText(MyProject.Forms.Form1.settingsxml3))
            End Sub)
    End Sub

    <Fact>
    Public Sub GroupKeywordRulesKeepAddDisabled()
        Run(Sub()
                Dim p = NewGroup("Colors")
                ' With no group selected, even a legal word leaves Add disabled.
                AddKeywordRule(p, "red", False)
                Pick(p.ListViewC1, 0)
                AddKeywordRule(p, "r", False)
                ' "r" is too short and "r'd" holds an apostrophe; the apostrophe is what leaves
                ' ToolStripStatusLabel2 visible.
                AddKeywordRule(p, "r'd", False)
                Assert.True(p.ToolStripStatusLabel2.Visible)
                AddKeywordRule(p, "red", True)
                Fire(p.AddButton1, "OnClick")
                ' The second click on the same word shows the "already listed" message and adds
                ' nothing, so the count stays at 1.
                Answer(DialogResult.OK, Sub() Fire(p.AddButton1, "OnClick"))
                Assert.Equal({"The selected word is already listed."}, Answers)
                Assert.Equal(1, p.ListViewC2.Items.Count)
            End Sub)
    End Sub

    ''' <summary>
    ''' Types a word, runs the KeywordsT1 check and asserts Add's state; serves both as a rule check
    ''' and as setup before a click.
    ''' </summary>
    Private Sub AddKeywordRule(ByVal p As Preferences1, ByVal word As String, ByVal enabled As Boolean)
        p.AddBoxF1.Text = word
        Fire(p.KeywordsT1, "OnTick")
        Assert.Equal(enabled, p.AddButton1.Enabled)
    End Sub

    <Fact>
    Public Sub GroupMenuFillsTheKeywordListWithThatGroupsKeywords()
        Run(Sub()
                Dim p = NewGroup("Colors")
                Pick(p.ListViewC1, 0)
                AddKeyword(p, "red")
                NewGroup("Shapes")
                ' The second group sits at index 1, so "square" is filed under Shapes and not
                ' under Colors.
                Pick(p.ListViewC1, 1)
                AddKeyword(p, "square")
                Fire(p.OKButton1, "OnClick")

                Dim f1 = MyProject.Forms.Form1
                Assert.Equal(2, f1.GroupToolStripMenuItem.DropDownItems.Count)
                ' "old" is present so the assertion shows that choosing a group replaces the list
                ' instead of appending to it.
                f1.ListView1.Items.Add("old")
                Fire(f1.GroupToolStripMenuItem.DropDownItems(0), "OnClick")
                Assert.Equal({"red"}, Texts(f1.ListView1))
            End Sub)
    End Sub
End Class
