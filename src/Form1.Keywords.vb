' Manages the form's keyword workspace. It reads keyword groups and keywords from two XML settings
' files into ListViewG1 and ListViewG2, and builds a Group menu whose entries fill ListView1 with
' the keywords that share that group's gTSecs value; ListView1 can also be saved to and reloaded
' from Set13 as a comma list. Each of the three text boxes keeps its own undo and redo history,
' recorded by its TextChanged handler and replayed through the Edit menu items for whichever box
' has focus. GoButton1 joins the base word, the separator and each checked keyword into ListView3,
' whose words can be sorted, highlighted, copied, searched on the web or exported. Timers poll the
' controls to enable buttons and menu items, so those states lag by up to one tick, and
' RefreshKeywordGroups must run before the Group menu is used, since RunTimeClick reads both group
' lists at click time.
Imports System.Xml
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One undo snapshot of BaseBoxF1, holding the text plus the selection to restore with it;
    ''' UndoTableZ1 holds these snapshots, indexed by TextPossitionZ1.
    ''' </summary>
    Private Structure UnDnZ1
        ''' <summary>
        ''' Length of the selection when the snapshot was taken; it is written back after Text, so
        ''' the restored selection applies to the restored text.
        ''' </summary>
        Public uSellengthZ1 As Long
        Public uSelstartZ1 As Long    'Start Position Of The Selection
        Public uTextZ1 As String
    End Structure
    '' Textbox1/Base Box

    '' Textbox2/Separate Box
    Private Structure UnDnZ2
        ''' <summary>
        ''' Same role as uSellengthZ1, for the SeparateBoxF1 snapshots held in UndoTableZ2.
        ''' </summary>
        Public uSellengthZ2 As Long
        Public uSelstartZ2 As Long    'Start Position Of The Selection
        Public uTextZ2 As String
    End Structure
    '' Textbox2/Separate Box

    '' Textbox3/Add Box
    Private Structure UnDnZ3
        ''' <summary>
        ''' Same role as uSellengthZ1, for the AddBoxF1 snapshots held in UndoTableZ3.
        ''' </summary>
        Public uSellengthZ3 As Long
        Public uSelstartZ3 As Long    'Start Position Of The Selection
        Public uTextZ3 As String
    End Structure
    '' Textbox3/Add Box


    Public Sub gLoad()
        ' Clearing first makes a reload replace the group list rather than append to it.
        ListViewG1.Items.Clear()
        Dim xml As New System.Xml.XmlDocument()
        xml.Load(settingsxml2)
        ' Each Groups/Groups element becomes one row, with column 0 gName, column 1 gTSecs and
        ' columns 2 to 4 X1 to X3; RunTimeClick relies on columns 0 and 1.
        Dim nodes1 As XmlNodeList = xml.SelectNodes("Groups/Groups")
        For Each xn As XmlNode In nodes1
            ' InnerText already undoes one level of XML escaping, and the Replace chain undoes a
            ' second, stored level with &amp; last, so InnerText "&amp;lt;" becomes "&lt;" and not
            ' "<". A missing child element makes SelectSingleNode return Nothing, and reading its
            ' InnerText then throws, which nothing here catches.
            Dim groupName As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("gName").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupTSecs As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("gTSecs").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupX1 As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("X1").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupX2 As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("X2").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupX3 As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("X3").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            ' Items.Add returns the new row, so the subitems are appended to it in column order.
            Dim lvi As ListViewItem = ListViewG1.Items.Add(groupName)
            lvi.ImageIndex = 0
            lvi.SubItems.Add(groupTSecs)
            lvi.SubItems.Add(groupX1)
            lvi.SubItems.Add(groupX2)
            lvi.SubItems.Add(groupX3)
            lvi = Nothing
        Next
    End Sub
    Public Sub gLoad2()
        Dim x As Integer
        ' AutoCollection is emptied whatever set010 holds.
        ListViewG2.Items.Clear()
        AutoCollection.Clear()
        Dim xml As New System.Xml.XmlDocument()
        xml.Load(settingsxml3)
        ' Key rows use the same column layout as groups, with kName in column 0; column 1 (gTSecs)
        ' ties a keyword to the group whose gTSecs matches, which is what GroupKeys compares.
        Dim nodes1 As XmlNodeList = xml.SelectNodes("Groups/Keys")

        For Each xn As XmlNode In nodes1
            ' Decoded the same way as in gLoad.
            Dim keywordName As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("kName").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordTSecs As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("gTSecs").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX1 As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("X1").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX2 As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("X2").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX3 As String = Replace(Replace(Replace(Replace(Replace(xn.SelectSingleNode("X3").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim lvi As ListViewItem = ListViewG2.Items.Add(keywordName)
            lvi.ImageIndex = 0
            lvi.SubItems.Add(keywordTSecs)
            lvi.SubItems.Add(keywordX1)
            lvi.SubItems.Add(keywordX2)
            lvi.SubItems.Add(keywordX3)
            lvi = Nothing
        Next
        ' Unless set010 = "1", every keyword name becomes an autocomplete suggestion for AddBoxF1.
        If set010 <> "1" Then
            For x = 0 To (ListViewG2.Items.Count - 1)
                AutoCollection.Add(ListViewG2.Items(x).SubItems(0).Text)
            Next
            AddBoxF1.AutoCompleteCustomSource = AutoCollection
        End If
    End Sub
    ''' <summary>
    ''' Appends one Group menu entry per row of ListViewG1, captioned with the group name; it never
    ''' clears the menu, so RefreshKeywordGroups clears it first to avoid duplicate entries.
    ''' </summary>
    Public Sub gMenu()
        Dim tsitem As ToolStripMenuItem
        Dim count As Integer
        For count = 0 To (ListViewG1.Items.Count - 1)

            tsitem = New ToolStripMenuItem()
            tsitem.Text() = ListViewG1.Items(count).SubItems(0).Text
            GroupToolStripMenuItem.DropDownItems.Add(tsitem)
            ' All entries share RunTimeClick, which tells them apart only by their caption text.
            AddHandler tsitem.Click, AddressOf RunTimeClick
        Next count
    End Sub

    ''' <summary>
    ''' Replaces ListView1 with the keywords of the clicked group: the caption is looked up in
    ''' ListViewG1 to get its gTSecs value, which GroupKeys then matches in ListViewG2.
    ''' </summary>
    Public Sub RunTimeClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim count As Integer
        Dim Tsitem1 As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim groupName As String = Tsitem1.Text
        Dim groupTSecs As String = ""
        ' The loop does not stop at a match, so when group names are duplicated the last matching
        ' row wins.
        For count = 0 To (ListViewG1.Items.Count - 1)
            If ListViewG1.Items(count).SubItems(0).Text = groupName Then
                groupTSecs = ListViewG1.Items(count).SubItems(1).Text
            End If
        Next count
        ' ListView1 is cleared before the check, so an unmatched caption or an empty gTSecs still
        ' leaves the list empty after the message.
        ListView1.Items.Clear()
        If groupTSecs <> "" Then
            GroupKeys(groupTSecs)
        Else
            MsgBox("An error has occured.")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Appends each ListViewG2 keyword whose column 1 equals ts, without clearing or checking for
    ''' duplicates; for example, ts "5" picks every key whose gTSecs is "5".
    ''' </summary>
    Public Sub GroupKeys(ts As String)
        For i As Integer = 0 To (ListViewG2.Items.Count - 1)
            If ListViewG2.Items(i).SubItems(1).Text = ts Then
                ListView1.Items.Add(ListViewG2.Items(i).SubItems(0).Text)
                ' When set006 holds, each added keyword arrives checked, so GoButton1 uses it.
                If set006 = True Then
                    ListView1.Items.Item(ListView1.Items.Count - 1).Checked = True
                End If
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Rebuilds the Group menu from the settings files, loading keys before groups and menu. A
    ''' missing file skips its load, leaving that list as it was, and a missing groups file also
    ''' leaves the menu empty.
    ''' </summary>
    Public Sub RefreshKeywordGroups()
        GroupToolStripMenuItem.DropDownItems.Clear()
        If File.Exists(settingsxml3) Then gLoad2()
        If File.Exists(settingsxml2) Then
            gLoad()
            gMenu()
        End If

    End Sub
    ''' <summary>
    ''' Steps BaseBoxF1 back one snapshot. Setting TextchangeFlagZ1 first makes
    ''' BaseBoxF1_TextChanged skip the change that assigning Text raises, so replaying history
    ''' neither records a new entry nor cuts off the redo branch.
    ''' </summary>
    Private Sub UndoZ1()
        ' Slot 0 is the floor; TextChanged only writes slots above the current position.
        If TextPossitionZ1 = 0 Then Exit Sub
        TextchangeFlagZ1 = True
        TextPossitionZ1 = TextPossitionZ1 - 1
        BaseBoxF1.Text = UndoTableZ1(TextPossitionZ1).uTextZ1
        BaseBoxF1.SelectionStart = UndoTableZ1(TextPossitionZ1).uSelstartZ1
        BaseBoxF1.SelectionLength = UndoTableZ1(TextPossitionZ1).uSellengthZ1
        BaseBoxF1.ScrollToCaret()
    End Sub
    ''' <summary>
    ''' Moves forward one snapshot, up to UndoPossitionZ1, the newest recorded slot; the flag is
    ''' handled as in UndoZ1.
    ''' </summary>
    Private Sub RedoZ1()
        If TextPossitionZ1 >= UndoPossitionZ1 Then Exit Sub
        TextchangeFlagZ1 = True
        TextPossitionZ1 = TextPossitionZ1 + 1
        BaseBoxF1.Text = UndoTableZ1(TextPossitionZ1).uTextZ1
        BaseBoxF1.SelectionStart = UndoTableZ1(TextPossitionZ1).uSelstartZ1
        BaseBoxF1.SelectionLength = UndoTableZ1(TextPossitionZ1).uSellengthZ1
        BaseBoxF1.ScrollToCaret()
    End Sub
    ''' <summary>
    ''' Records a snapshot after each user edit. For example, at position 3 with top 3, two undos
    ''' give position 1; the next edit writes slot 2, the table shrinks to slots 0 to 2 so old slot
    ''' 3 is dropped, and the top becomes 2, which disables Redo.
    ''' </summary>
    Private Sub BaseBoxF1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaseBoxF1.TextChanged
        If TextchangeFlagZ1 = False Then
            TextPossitionZ1 = TextPossitionZ1 + 1
            ' ReDim Preserve both grows the table by one slot and truncates any redo slots beyond
            ' the new position.
            ReDim Preserve UndoTableZ1(TextPossitionZ1)
            UndoPossitionZ1 = TextPossitionZ1
            UndoTableZ1(TextPossitionZ1).uSellengthZ1 = BaseBoxF1.SelectionLength
            UndoTableZ1(TextPossitionZ1).uSelstartZ1 = BaseBoxF1.SelectionStart
            UndoTableZ1(TextPossitionZ1).uTextZ1 = BaseBoxF1.Text
        Else
            ' A change made by undo or redo is consumed here by resetting the flag instead of
            ' being recorded.
            TextchangeFlagZ1 = False
        End If

    End Sub
    ''' <summary>
    ''' Same scheme as UndoZ1, for SeparateBoxF1, with its own table, position, top and flag.
    ''' </summary>
    Private Sub UndoZ2()
        If TextPossitionZ2 = 0 Then Exit Sub
        TextchangeFlagZ2 = True
        TextPossitionZ2 = TextPossitionZ2 - 1
        SeparateBoxF1.Text = UndoTableZ2(TextPossitionZ2).uTextZ2
        SeparateBoxF1.SelectionStart = UndoTableZ2(TextPossitionZ2).uSelstartZ2
        SeparateBoxF1.SelectionLength = UndoTableZ2(TextPossitionZ2).uSellengthZ2
        SeparateBoxF1.ScrollToCaret()
    End Sub
    ''' <summary>
    ''' Same scheme as RedoZ1, for SeparateBoxF1.
    ''' </summary>
    Private Sub RedoZ2()
        If TextPossitionZ2 >= UndoPossitionZ2 Then Exit Sub
        TextchangeFlagZ2 = True
        TextPossitionZ2 = TextPossitionZ2 + 1
        SeparateBoxF1.Text = UndoTableZ2(TextPossitionZ2).uTextZ2
        SeparateBoxF1.SelectionStart = UndoTableZ2(TextPossitionZ2).uSelstartZ2
        SeparateBoxF1.SelectionLength = UndoTableZ2(TextPossitionZ2).uSellengthZ2
        SeparateBoxF1.ScrollToCaret()
    End Sub
    ''' <summary>
    ''' Same recording rules as BaseBoxF1_TextChanged, for SeparateBoxF1.
    ''' </summary>
    Private Sub SeparateBoxF1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeparateBoxF1.TextChanged
        If TextchangeFlagZ2 = False Then
            TextPossitionZ2 = TextPossitionZ2 + 1
            ReDim Preserve UndoTableZ2(TextPossitionZ2)
            UndoPossitionZ2 = TextPossitionZ2
            UndoTableZ2(TextPossitionZ2).uSellengthZ2 = SeparateBoxF1.SelectionLength
            UndoTableZ2(TextPossitionZ2).uSelstartZ2 = SeparateBoxF1.SelectionStart
            UndoTableZ2(TextPossitionZ2).uTextZ2 = SeparateBoxF1.Text
        Else
            TextchangeFlagZ2 = False
        End If

    End Sub

    ''' <summary>
    ''' Same scheme as UndoZ1, for AddBoxF1, with its own table, position, top and flag.
    ''' </summary>
    Private Sub UndoZ3()
        If TextPossitionZ3 = 0 Then Exit Sub
        TextchangeFlagZ3 = True
        TextPossitionZ3 = TextPossitionZ3 - 1
        AddBoxF1.Text = UndoTableZ3(TextPossitionZ3).uTextZ3
        AddBoxF1.SelectionStart = UndoTableZ3(TextPossitionZ3).uSelstartZ3
        AddBoxF1.SelectionLength = UndoTableZ3(TextPossitionZ3).uSellengthZ3
        AddBoxF1.ScrollToCaret()
    End Sub
    ''' <summary>
    ''' Same scheme as RedoZ1, for AddBoxF1.
    ''' </summary>
    Private Sub RedoZ3()
        If TextPossitionZ3 >= UndoPossitionZ3 Then Exit Sub
        TextchangeFlagZ3 = True
        TextPossitionZ3 = TextPossitionZ3 + 1
        AddBoxF1.Text = UndoTableZ3(TextPossitionZ3).uTextZ3
        AddBoxF1.SelectionStart = UndoTableZ3(TextPossitionZ3).uSelstartZ3
        AddBoxF1.SelectionLength = UndoTableZ3(TextPossitionZ3).uSellengthZ3
        AddBoxF1.ScrollToCaret()
    End Sub
    ''' <summary>
    ''' Same recording rules as BaseBoxF1_TextChanged, for AddBoxF1.
    ''' </summary>
    Private Sub AddBoxF1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddBoxF1.TextChanged
        If TextchangeFlagZ3 = False Then
            TextPossitionZ3 = TextPossitionZ3 + 1
            ReDim Preserve UndoTableZ3(TextPossitionZ3)
            UndoPossitionZ3 = TextPossitionZ3
            UndoTableZ3(TextPossitionZ3).uSellengthZ3 = AddBoxF1.SelectionLength
            UndoTableZ3(TextPossitionZ3).uSelstartZ3 = AddBoxF1.SelectionStart
            UndoTableZ3(TextPossitionZ3).uTextZ3 = AddBoxF1.Text
        Else
            TextchangeFlagZ3 = False
        End If
    End Sub

    ''' <summary>
    ''' Polls which box has focus and sets both Undo items and both Redo items to match that box's
    ''' history; with no box focused, all four end disabled.
    ''' </summary>
    Private Sub TUndoT1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TUndoT1.Tick
        Try
            Dim x0 As Integer = 0
            If BaseBoxF1.Focused Then
                If BaseBoxF1.Text <> "" Then
                    ' Undo is enabled from nonempty text and table size alone, not from the
                    ' position; at position 0, UndoZ1 simply returns.
                    Dim uSize As Integer = UndoTableZ1.Count
                    If uSize >= 1 Then
                        UndoToolStripMenuItem.Enabled = True
                        UndoToolStripMenuItem1.Enabled = True
                        x0 = x0 + 1
                    End If
                End If
            ElseIf SeparateBoxF1.Focused Then
                If SeparateBoxF1.Text <> "" Then
                    Dim uSize As Integer = UndoTableZ2.Count
                    If uSize >= 1 Then
                        UndoToolStripMenuItem.Enabled = True
                        UndoToolStripMenuItem1.Enabled = True
                        x0 = x0 + 1
                    End If
                End If
            ElseIf AddBoxF1.Focused Then
                If AddBoxF1.Text <> "" Then
                    Dim uSize As Integer = UndoTableZ3.Count
                    If uSize >= 1 Then
                        UndoToolStripMenuItem.Enabled = True
                        UndoToolStripMenuItem1.Enabled = True
                        x0 = x0 + 1
                    End If
                End If
            End If
            ' x0 is raised at most once, so 0 means that no branch enabled Undo.
            If x0 = 0 Then
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If
        Catch ex As Exception
            ' Any exception, such as Count on a table that was never dimensioned, leaves Undo
            ' disabled.
            UndoToolStripMenuItem.Enabled = False
            UndoToolStripMenuItem1.Enabled = False
        End Try
        ' Redo is enabled only while the focused box's position sits below its newest slot; this
        ' part lies outside the Try.
        Dim x1 As Integer = 0
        If BaseBoxF1.Focused Then
            If TextPossitionZ1 < UndoPossitionZ1 Then
                RedoToolStripMenuItem.Enabled = True
                RedoToolStripMenuItem1.Enabled = True
                x1 = x1 + 1
            End If
        ElseIf SeparateBoxF1.Focused Then
            If TextPossitionZ2 < UndoPossitionZ2 Then
                RedoToolStripMenuItem.Enabled = True
                RedoToolStripMenuItem1.Enabled = True
                x1 = x1 + 1
            End If
        ElseIf AddBoxF1.Focused Then
            If TextPossitionZ3 < UndoPossitionZ3 Then
                RedoToolStripMenuItem.Enabled = True
                RedoToolStripMenuItem1.Enabled = True
                x1 = x1 + 1
            End If
        End If
        If x1 = 0 Then
            RedoToolStripMenuItem.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Routes the Undo command to the focused box's history; with no box focused, nothing happens.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If BaseBoxF1.Focused Then
            UndoZ1()
        ElseIf SeparateBoxF1.Focused Then
            UndoZ2()
        ElseIf AddBoxF1.Focused Then
            UndoZ3()
        End If
    End Sub
    ''' <summary>
    ''' Routes the Redo command to the focused box's history; with no box focused, nothing happens.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If BaseBoxF1.Focused Then
            RedoZ1()
        ElseIf SeparateBoxF1.Focused Then
            RedoZ2()
        ElseIf AddBoxF1.Focused Then
            RedoZ3()
        End If
    End Sub
    ''' <summary>
    ''' Same routing as UndoToolStripMenuItem_Click, for the second Undo item.
    ''' </summary>
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If BaseBoxF1.Focused Then
            UndoZ1()
        ElseIf SeparateBoxF1.Focused Then
            UndoZ2()
        ElseIf AddBoxF1.Focused Then
            UndoZ3()
        End If
    End Sub
    ''' <summary>
    ''' Same routing as RedoToolStripMenuItem_Click, for the second Redo item.
    ''' </summary>
    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If BaseBoxF1.Focused Then
            RedoZ1()
        ElseIf SeparateBoxF1.Focused Then
            RedoZ2()
        ElseIf AddBoxF1.Focused Then
            RedoZ3()
        End If
    End Sub

    ''' <summary>
    ''' Reloads settings, then rebuilds ListView1 from Set13's comma list, the format
    ''' SaveToolStripMenuItem_Click writes; a Set13 that is empty or "0" leaves the list untouched.
    ''' </summary>
    Private Sub LoadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem.Click
        Call B02_Read.ReadSettings()
        If Not set013 = "" And Not set013 = "0" Then
            ListView1.Items.Clear()
            ' Fields are taken from 1 to CountFields, so "a,b" adds a and b; loaded items arrive
            ' unchecked, since the checked state is not stored.
            For x As Integer = 1 To CountFields(set013, ",")
                ListView1.Items.Add(NthField(set013, ",", x))
            Next x
        End If
    End Sub
    ''' <summary>
    ''' Writes the texts of ListView1 as one comma list into Data/Set13 of settingsxml0; checked
    ''' states are not saved.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            Dim xml As New XmlDocument
            xml.Load(settingsxml0)
            Dim myLine As String = ""
            For g As Integer = 0 To (ListView1.Items.Count - 1)
                myLine = myLine & ListView1.Items.Item(g).SubItems(0).Text & ","
            Next g
            ' If Data/Set13 is missing, xn is Nothing and the assignment below throws into the
            ' Catch, so nothing is saved.
            Dim xn As XmlNode = xml.SelectSingleNode("Data/Set13")
            ' Drops the trailing comma. For example, items a and b build "a,b," and store "a,b".
            ' An empty list stores an empty Set13.
            xn.InnerText = Microsoft.VisualBasic.Left(myLine, Math.Max(Len(myLine) - 1, 0))
            xml.Save(settingsxml0)
            MsgBox("Saved...")
        Catch ex As Exception
            MsgBox("An error has occured.")
        End Try
    End Sub

    ''' <summary>
    ''' The characters that no keyword or base word may hold, as in Form3 and Preferences1.
    ''' </summary>
    Private ReadOnly IllegalChars As Char() = {","c, "."c, "/"c, "\"c, "'"c, """"c}

    ''' <summary>
    ''' Polled by KeywordsT1, so the Add button and the illegal-character label follow the box
    ''' within one tick. Blocking commas keeps Set13's comma list splittable.
    ''' </summary>
    Private Sub KeywordsT1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeywordsT1.Tick
        ' Add needs at least 2 characters and none of the illegal ones.
        Dim illegal As Boolean = AddBoxF1.Text.IndexOfAny(IllegalChars) >= 0
        ToolStripStatusLabel3.Visible = illegal
        ' For example, "a" disables Add, "ab" enables it, and "a.b" disables it and shows
        ' ToolStripStatusLabel3.
        AddButton1.Enabled = Len(AddBoxF1.Text) >= 2 And Not illegal
    End Sub
    Private Sub AddBoxF1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AddBoxF1.KeyDown
        ' Enter acts only while the button is enabled, so it goes through the same timer checks.
        If e.KeyCode = Keys.Enter AndAlso AddButton1.Enabled = True Then Call AddWord()
    End Sub
    Private Sub AddButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton1.Click
        Call AddWord()
    End Sub
    ''' <summary>
    ''' Adds the text of AddBoxF1 to ListView1 unless an item with the same text is already there;
    ''' the box keeps its text after adding.
    ''' </summary>
    Private Sub AddWord()
        For i As Integer = 0 To (ListView1.Items.Count - 1)
            If ListView1.Items.Item(i).Text = AddBoxF1.Text Then
                MsgBox("The selected word is already listed.") : Exit Sub
            End If
        Next i
        ' set006 = "1" enables a new keyword as it is inserted.
        ListView1.Items.Add(AddBoxF1.Text).Checked = (set006 = "1")
    End Sub

    ''' <summary>
    ''' Removes only the first selected keyword; with several selected, the rest stay.
    ''' </summary>
    Private Sub RemoveKeyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveKeyToolStripMenuItem.Click, RemoveKeyContextMenuItem2.Click
        If ListView1.SelectedItems.Count >= 1 Then ListView1.SelectedItems(0).Remove()
    End Sub
    Private Sub DeleteAllKeyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteAllKeyToolStripMenuItem.Click, DelAllKeyContextMenuItem2.Click
        ' set005 = "1" deletes without asking.
        If set005 <> "1" Then
            If MessageBox.Show("Are you sure you want to delete all keywords?", "Confirm Deleting", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        End If
        ListView1.Items.Clear()
    End Sub
    ''' <summary>
    ''' Checks every keyword, so GoButton1 uses all of them.
    ''' </summary>
    Private Sub EnableAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableAllToolStripMenuItem.Click, EnableAllContextMenuItem2.Click
        For Each item As ListViewItem In ListView1.Items
            item.Checked = True
        Next
    End Sub
    ''' <summary>
    ''' Unchecks every keyword, which disables GoButton1 on the next GoKeyT1 tick.
    ''' </summary>
    Private Sub DisableAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisableAllToolStripMenuItem.Click, DisableAllContextMenuItem2.Click
        For Each item As ListViewItem In ListView1.Items
            item.Checked = False
        Next
    End Sub
    ''' <summary>
    ''' Lowercases every keyword; duplicates that arise, such as "Key" and "key", are both kept.
    ''' </summary>
    Private Sub LowercaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowercaseToolStripMenuItem.Click, LowercaseContextMenuItem2.Click
        For Each item As ListViewItem In ListView1.Items
            item.Text = LCase(item.Text)
        Next
    End Sub
    Private Sub UppercaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UppercaseToolStripMenuItem.Click, UppercaseContextMenuItem2.Click
        For Each item As ListViewItem In ListView1.Items
            item.Text = UCase(item.Text)
        Next
    End Sub
    Private Sub FirstUpperToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstUpperToolStripMenuItem.Click, FirstUppercaseContextMenuItem2.Click
        ' Only the first letter changes. For example, "keyWord" becomes "KeyWord".
        For Each item As ListViewItem In ListView1.Items
            ' Mid returns "" past the end of the text, so an empty keyword stays empty and a
            ' one-letter keyword is simply uppercased.
            item.Text = UCase(Mid(item.Text, 1, 1)) & Mid(item.Text, 2)
        Next
    End Sub

    ''' <summary>
    ''' Polled by GoKeyT1, with each failed condition showing its own status label; an empty
    ''' separator is allowed.
    ''' </summary>
    Private Sub GoKeyT1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoKeyT1.Tick
        ' Go needs a base word without illegal characters and at least one enabled keyword.
        Dim noBase As Boolean = BaseBoxF1.Text = ""
        Dim illegal As Boolean = BaseBoxF1.Text.IndexOfAny(IllegalChars) >= 0
        Dim noKeyword As Boolean = ListView1.CheckedItems.Count = 0
        ToolStripStatusLabel2.Visible = noBase
        ToolStripStatusLabel4.Visible = illegal
        ToolStripStatusLabel1.Visible = noKeyword
        GoButton1.Enabled = Not (noBase Or illegal Or noKeyword)
    End Sub
    Private Sub GoButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoButton1.Click
        ' Each enabled keyword makes base & separator & keyword, keyword & separator & base, or
        ' both, as the Combinations choice says.
        Dim words As New List(Of String)
        For Each item As ListViewItem In ListView1.CheckedItems
            ' For example, base "shop", separator "-" and keyword "online" with RadioButton1c give
            ' "shop-online" then "online-shop"; with none of 1a, 1b and 1c checked, no words are
            ' made.
            If RadioButton1a.Checked Or RadioButton1c.Checked Then words.Add(BaseBoxF1.Text & SeparateBoxF1.Text & item.Text)
            If RadioButton1b.Checked Or RadioButton1c.Checked Then words.Add(item.Text & SeparateBoxF1.Text & BaseBoxF1.Text)
        Next
        ' Without CheckBox1, the words keep keyword order with each pair adjacent; with it, they
        ' are sorted ascending, then reversed to descending unless RadioButton2a is checked.
        If CheckBox1.Checked Then
            words.Sort()
            If RadioButton2a.Checked = False Then words.Reverse()
        End If
        ' The result list is replaced rather than appended to, and highlight colours are lost with
        ' it.
        ListView3.Items.Clear()
        For Each word As String In words
            ListView3.Items.Add(word)
        Next
    End Sub

    Private Sub HighlightWordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HighlightWordToolStripMenuItem.Click
        ' Colours only the first selected word with Color1, the colour picked through
        ' ColorButton1a.
        If ListView3.SelectedItems.Count >= 1 Then ListView3.SelectedItems(0).BackColor = Color1
    End Sub
    Private Sub UnhighlightWordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnhighlightWordToolStripMenuItem.Click
        ' Resetting a word to the list's own BackColor counts as unhighlighted.
        If ListView3.SelectedItems.Count >= 1 Then ListView3.SelectedItems(0).BackColor = ListView3.BackColor
    End Sub
    Private Sub UnhighlightAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnhighlightAllToolStripMenuItem.Click
        For Each item As ListViewItem In ListView3.Items
            item.BackColor = ListView3.BackColor
        Next
    End Sub
    Private Sub CopyWordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyWordToolStripMenuItem.Click
        If ListView3.SelectedItems.Count >= 1 Then
            ' Copies only the first selected word's text.
            Clipboard.SetText(ListView3.SelectedItems(0).Text)
            ' set007 = "1" copies without a sound.
            If set007 <> "1" Then System.Media.SystemSounds.Asterisk.Play()
        End If
    End Sub
    ''' <summary>
    ''' Both search items build the URL by appending the escaped word to the engine's query prefix.
    ''' </summary>
    Private Sub SearchGoogleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchGoogleToolStripMenuItem.Click
        If ListView3.SelectedItems.Count >= 1 Then SearchWord("https://www.google.com/search?q=")
    End Sub
    Private Sub SearchBingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchBingToolStripMenuItem.Click
        If ListView3.SelectedItems.Count >= 1 Then SearchWord("https://www.bing.com/search?q=")
    End Sub
    ''' <summary>
    ''' Reads SelectedItems(0) without checking, so callers test for a selection first.
    ''' </summary>
    Private Sub SearchWord(ByVal searchPage As String)
        ' As with the Help menu's links, set001 = "1" opens the page without asking.
        Dim url As String = searchPage & Uri.EscapeDataString(ListView3.SelectedItems(0).Text)
        If set001 = "1" Then
            System.Diagnostics.Process.Start(url)
        ElseIf MessageBox.Show("Search the web for this word?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            System.Diagnostics.Process.Start(url)
        End If
    End Sub
    ''' <summary>
    ''' Sets Color1 for later highlights and shows it on both colour buttons; words already
    ''' highlighted keep their old colour, and Cancel changes nothing.
    ''' </summary>
    Private Sub ColorButton1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorButton1a.Click
        Dim ColorD As New ColorDialog()
        If ColorD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Color1 = ColorD.Color
            ColorButton1a.BackColor = Color1
            ColorButton1b.BackColor = Color1
        End If
    End Sub

    ''' <summary>
    ''' Writes the words of ListView3 one per line to the chosen text file; highlight colours are
    ''' not exported.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        Dim mySaveDialog As New SaveFileDialog
        With mySaveDialog
            .Filter = "Text files (*.txt)|*.txt"
            .DefaultExt = "txt"
            ' The default export folder, or the Desktop while none is set.
            If set003 = "" Or set003 = "0" Then
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            Else
                .InitialDirectory = set003
            End If
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Try
                    ' Using closes the writer even when writing fails; an existing file is
                    ' overwritten, and any failure ends in the message.
                    Using writer As New StreamWriter(.FileName)
                        For Each item As ListViewItem In ListView3.Items
                            writer.WriteLine(item.Text)
                        Next
                    End Using
                Catch ex As Exception
                    MsgBox("An error has occured.")
                End Try
            End If
        End With
    End Sub
    ''' <summary>
    ''' Polled like the other timers, so the two items follow the lists within one tick.
    ''' </summary>
    Private Sub MenuItems1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItems1.Tick
        ' Save needs keywords to save, and Export words to export.
        SaveToolStripMenuItem.Enabled = ListView1.Items.Count >= 1
        ExportToolStripMenuItem.Enabled = ListView3.Items.Count >= 1
    End Sub

End Class
