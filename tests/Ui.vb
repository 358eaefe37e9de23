Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading
Imports KeyMux.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one thread, where My.Forms keeps its default instances, and starts each one
''' behind Form1_Load's expiry check: the app folders, setting.xml and the group file paths made
''' as Form1_Load makes them, in an application-data folder of the test's own.
''' </summary>
Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()
    ''' <summary>The message or title of each dialog that Answer closed.</summary>
    Public Answers As New List(Of String)
    Private Home As String

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job As Action In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the test thread, with a fresh app folder and fresh forms.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             Fresh()
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub Fresh()
        MyProject.Forms.Form3 = Nothing
        MyProject.Forms.Preferences1 = Nothing
        MyProject.Forms.Startup1 = Nothing
        MyProject.Forms.Form1 = Nothing
        If Home IsNot Nothing Then Directory.Delete(Home, True)
        Home = Path.Combine(Path.GetTempPath(), "KeyMuxTests-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Home)
        Dim f1 As Form1 = MyProject.Forms.Form1
        Directory.CreateDirectory(Path.Combine(Home, f1.CompanyFolder, f1.AppFolder))
        B01_Settings.CreateSettings()
        f1.settingsxml2 = Path.Combine(Home, f1.CompanyFolder, f1.AppFolder, "GroupData1.xml")
        f1.settingsxml3 = Path.Combine(Home, f1.CompanyFolder, f1.AppFolder, "GroupData2.xml")
        B02_Read.ReadSettings()
        Answers.Clear()
    End Sub

    ''' <summary>Writes one node of setting.xml and reads the settings again.</summary>
    Public Sub SetSetting(ByVal node As String, ByVal value As String)
        Dim xml As New Xml.XmlDocument
        xml.Load(MyProject.Forms.Form1.settingsxml0)
        xml.SelectSingleNode("Data/" & node).InnerText = value
        xml.Save(MyProject.Forms.Form1.settingsxml0)
        B02_Read.ReadSettings()
    End Sub

    ''' <summary>
    ''' Selects one item of a list. Mono keeps a ListView's selection only once its window exists,
    ''' as it does on screen, so the window is made first.
    ''' </summary>
    Public Sub Pick(ByVal list As ListView, ByVal index As Integer)
        If list.Handle <> IntPtr.Zero Then list.Items(index).Selected = True
    End Sub

    ''' <summary>The texts of a list's items, in order.</summary>
    Public Function Texts(ByVal list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
    End Function

    ''' <summary>Raises an event of a control or timer through its protected On... method.</summary>
    Public Sub Fire(ByVal target As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        If args Is Nothing Then args = EventArgs.Empty
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public, Nothing, New Type() {args.GetType()}, Nothing) _
            .Invoke(target, New Object() {args})
    End Sub

    ''' <summary>
    ''' Runs body and answers each modal dialog it opens with the given result, or a file dialog
    ''' with the typed name, noting the dialog's message or title in Answers.
    ''' </summary>
    Public Sub Answer(ByVal result As DialogResult, ByVal body As Action, Optional ByVal typed As String = Nothing)
        Dim t As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In New ArrayList(Application.OpenForms)
                                   If Not f.Modal Then Continue For
                                   ' Mono's message box keeps its message in msgbox_text.
                                   Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                   Answers.Add(If(message Is Nothing, f.Text, CStr(message.GetValue(f))))
                                   If typed Is Nothing Then f.DialogResult = result : Continue For
                                   For Each c As Control In f.Controls
                                       If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = typed
                                   Next
                                   For Each c As Control In f.Controls
                                       If TypeOf c Is Button AndAlso c.Text = "Save" Then CType(c, Button).PerformClick()
                                   Next
                               Next
                           End Sub
        t.Start()
        Try
            body()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub
End Module
