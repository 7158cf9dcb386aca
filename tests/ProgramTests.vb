''' <summary>
''' Tests the pages by driving clicks and Enter presses through the Ui helpers, on both the My.Forms
''' default instances and fresh instances. Hosts decides which pages exist and which host each
''' page's solution paths use. Answers gives each answer box's expected text, and PageNames feeds
''' the page names to the theories. xUnit calls Dispose after each test, which closes every open
''' form and deletes the temporary folders that NewFolder recorded.
''' </summary>
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' The keys are the page names that the theories and the zurück loop run over. The values are
    ''' the host segment of the relative file path that LoesungAsksForTheExercisesPdf builds for
    ''' each page.
    ''' </summary>
    Private Shared ReadOnly Hosts As New Dictionary(Of String, String) From {
        {"Linear01", "www.solutions-site.example"}, {"Linear02", "www.solutions-site.example"},
        {"Linear03", "www.solutions-site.example"}, {"Linear04", "www.uebungsportal.example"},
        {"Linear05", "www.uebungsportal.example"}, {"Linear06", "www.uebungsblatt.example"},
        {"Linear07", "www.pdfablage.example"}, {"Linear08", "www.beispielseite.example"},
        {"Linear09", "www.uebungsserver.example"}, {"Linear010", "www.loesungen.example"}}

    ''' <summary>Each page's answer boxes with their right answers.</summary>
    Private Shared ReadOnly Answers As New Dictionary(Of String, String) From {
        {"Linear01", "Eintrag1=5 Eintrag3=4 Eintrag5=-10 Eintrag7=3a Eintrag9=2,5 Eintrag11=3,5"},
        {"Linear02", "Eintrag1=25a Eintrag3=-b Eintrag7=14 Eintrag10=5 Eintrag13=3 Eintrag18=a+b"},
        {"Linear03", "Eintrag1=-10 Eintrag3=0 Eintrag7=4 Eintrag9=2a"},
        {"Linear04", "Eintrag2=-5,5 Eintrag5=2 Eintrag7=1"},
        {"Linear05", "Eintrag1=2,5 Eintrag5=a-b Eintrag10=0 Eintrag12=6 Eintrag14=5"},
        {"Linear06", "Eintrag3=8 Eintrag6=2"},
        {"Linear07", "Eintrag1=15,1 Eintrag3=67,25 Eintrag5=75 Eintrag7=14 Eintrag9=16 Eintrag11=10,5"},
        {"Linear08", "Eintrag2=359 Eintrag4=18000 Eintrag8=3,24 Eintrag11=6000 Eintrag13=6"},
        {"Linear09", "Eintrag3=210 Eintrag7=67,5 Eintrag9=15 Eintrag11=18"},
        {"Linear010", "Eintrag1=18,75 Eintrag4=120 Eintrag6=4,375 Eintrag8=83"}}

    Public Shared ReadOnly Property PageNames As IEnumerable(Of Object())
        Get
            ' Each name is wrapped in a one-element array because MemberData passes each array as
            ' one theory's argument list, so with ten keys each theory runs ten times.
            Return Hosts.Keys.Select(Function(name) New Object() {name})
        End Get
    End Property

    ''' <summary>
    ''' Keeps every folder NewFolder creates, so Dispose can delete it with its contents.
    ''' </summary>
    Private ReadOnly folders As New List(Of String)

    Private Function NewFolder() As String
        ' The folder is recorded before it is created and gets a random name under the temp path.
        folders.Add(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
        Return Directory.CreateDirectory(folders.Last()).FullName
    End Function

    ''' <summary>
    ''' Visible is also false while the form itself is not shown, so this is only called on forms
    ''' opened with Show.
    ''' </summary>
    Private Shared Function Shown(form As Form, prefix As String) As List(Of Control)
        Return Named(form, prefix).Where(Function(c) c.Visible).ToList()
    End Function

    <Fact>
    Public Sub StartShowsTheLinear0DefaultInstance()
        Dim mainForm As Form = Nothing
        Dim contents As Form = Nothing
        ' Run blocks in the message loop until the main form closes. A tick after 200 ms therefore
        ' does the inspecting and then closes that form so the test can return.
        Dim app As New My.MyApplication()
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    ' The timer is stopped first so the handler runs once, even if closing takes
                    ' longer than one interval.
                    timer.Stop()
                    ' Single fails the test when no form or more than one form is visible.
                    mainForm = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
                    contents = My.Forms.Linear0
                    mainForm.Close()
                End Sub
            timer.Start()
            app.Run(New String() {})
        End Using
        Assert.Same(contents, mainForm)
    End Sub

    ''' <summary>
    ''' A calc.exe that hands the calculator on to another process exits at once, mostly while the
    ''' click waits for it and now and then before; a thousand clicks make both happen. Then one
    ''' that stays running.
    ''' </summary>
    <Fact>
    Public Sub RechnerStartsTheCalculatorFoundOnPath()
        Dim exitsAtOnce = NewFolder()
        ' An empty script makes this calc.exe exit as soon as it starts.
        WriteProgram(Path.Combine(exitsAtOnce, "calc.exe"), "")
        ' A calculator that stays running is written apart, so that late starts of the one that exits
        ' at once can't read its script.
        Dim folder = NewFolder()
        Dim calculator = Path.Combine(folder, "calc.exe")
        ' $0 is the script's own path, so the marker file appears next to it, and the script then
        ' keeps running for two seconds.
        WriteProgram(calculator, "touch ""$0.started""; sleep 2")
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' The folder is put first in the colon-separated PATH so its calc.exe is found before any
        ' other.
        Environment.SetEnvironmentVariable("PATH", exitsAtOnce & ":" & oldPath)
        Try
            My.Forms.Linear0.Show()
            For clicks = 1 To 1000
                Dim failure = Record.Exception(Sub() Click(My.Forms.Linear0.Rechner))
                ' Handlers run through reflection, so their exceptions arrive wrapped and the
                ' inner message is the useful one.
                Assert.True(failure Is Nothing, failure?.InnerException?.Message)
            Next
            Environment.SetEnvironmentVariable("PATH", folder & ":" & oldPath)
            Click(My.Forms.Linear0.Rechner)
            Dim waited = Stopwatch.StartNew()
            ' Polls every 50 ms for up to five seconds, because the marker appears only once the
            ' started program gets to run.
            Do Until File.Exists(calculator & ".started") OrElse waited.ElapsedMilliseconds > 5000
                Threading.Thread.Sleep(50)
            Loop
            Assert.True(File.Exists(calculator & ".started"))
        Finally
            ' PATH is process-wide, so it is restored even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

    <Fact>
    Public Sub TopicsMehrAndZurueckLeadThroughThePages()
        ' Each row holds the Linear0 label that opens a topic, followed by that topic's pages in
        ' order.
        Dim topics = {({"Label1", "Linear01", "Linear02", "Linear03"}),
                      ({"Label3", "Linear04", "Linear05", "Linear06"}),
                      ({"Label2", "Linear07", "Linear08", "Linear09", "Linear010"})}
        For Each topic In topics
            Dim contents = My.Forms.Linear0
            contents.Show()
            Click(contents.Controls(topic(0)))
            Assert.False(contents.Visible)
            Dim current = Page(topic(1))
            Assert.True(current.Visible, topic(1))
            For Each nextPage In topic.Skip(2)
                Click(Labelled(current, "mehr ..."))
                ' "mehr ..." closes the page, so the default instance is disposed and Page returns
                ' the next page's instance.
                Assert.True(current.IsDisposed)
                current = Page(nextPage)
                Assert.True(current.Visible, nextPage)
            Next
            ' Labelled returns Nothing when no control has the text, which is expected on a
            ' topic's last page.
            Assert.Null(Labelled(current, "mehr ..."))
        Next
        For Each name In Hosts.Keys
            Dim current = Page(name)
            current.Show()
            My.Forms.Linear0.Hide()
            Click(Labelled(current, "zurück"))
            Assert.True(current.IsDisposed, name)
            Assert.True(My.Forms.Linear0.Visible, name)
        Next
    End Sub

    <Theory, MemberData(NameOf(PageNames))>
    Public Sub AufgabeLabelRevealsItsExercise(name As String)
        ' Fresh instance, so no exercise has been revealed yet.
        Dim form = Show(name)
        Dim labels = Named(form, "Aufgabe")
        Assert.NotEmpty(labels)
        For Each label In labels
            ' Texts and hidden controls are captured again before each click, because earlier
            ' clicks already changed or revealed others.
            Dim texts = Named(form, "Text").ToDictionary(Function(c) c, Function(c) c.Text)
            Dim hidden = Named(form, "Eintrag").Concat(Named(form, "Loesung")).Where(Function(c) Not c.Visible).ToList()
            Click(label)
            Assert.False(label.Enabled, label.Name)
            ' Exactly one Text control must change and exactly one answer box or solution button
            ' must appear.
            Assert.Single(texts.Where(Function(t) t.Key.Text <> t.Value))
            Assert.Single(hidden.Where(Function(c) c.Visible))
        Next
    End Sub

    <Theory, MemberData(NameOf(PageNames))>
    Public Sub EnterChecksTheAnswer(name As String)
        Dim rightForm = Show(name)
        ' A second instance takes the empty and wrong inputs, so its state stays apart from the
        ' right answers.
        Dim wrongForm = Show(name)
        For Each pair In Answers(name).Split(" "c).Select(Function(p) p.Split("="c))
            Dim box = rightForm.Controls(pair(0))
            Assert.Equal({"Richtig"}, Answer(box, pair(1)))
            Assert.True(CType(box, RichTextBox).ReadOnly, pair(0))
            ' No Aufgabe is clicked on this form, so a right answer must leave every solution
            ' button hidden.
            Assert.Empty(Shown(rightForm, "Loesung"))

            box = wrongForm.Controls(pair(0))
            Dim solutions = Shown(wrongForm, "Loesung").Count
            ' Empty input only shows a message: the box stays editable and no solution button
            ' appears.
            Assert.Equal({"Bitte eíne Eingabe machen!"}, Answer(box, ""))
            Assert.False(CType(box, RichTextBox).ReadOnly, pair(0))
            Assert.Equal(solutions, Shown(wrongForm, "Loesung").Count)
            Assert.Equal({"Der Eintrag ist falsch. Die richtige Lösung wird eingetragen."}, Answer(box, "?"))
            Assert.Equal(pair(1), box.Text)
            Assert.True(CType(box, RichTextBox).ReadOnly, pair(0))
            Assert.Equal(solutions + 1, Shown(wrongForm, "Loesung").Count)
        Next
    End Sub

    ''' <summary>
    ''' Each exercise's Lösung button, shown directly or after a wrong answer, asks for the PDF named
    ''' after its Aufgabe control. Mono looks such an address up as a file under the current folder
    ''' first, and each click gets a folder holding only the expected one.
    ''' </summary>
    <Theory, MemberData(NameOf(PageNames))>
    Public Sub LoesungAsksForTheExercisesPdf(name As String)
        Dim form = Show(name)
        Dim tried As New HashSet(Of Control)
        Dim oldFolder = Environment.CurrentDirectory
        Try
            For Each label In Named(form, "Aufgabe")
                Click(label)
                ' Boxes already answered are ReadOnly and skipped, so only the newly revealed box
                ' gets a wrong answer, which shows its Lösung button.
                For Each box In Shown(form, "Eintrag").Where(Function(c) Not CType(c, RichTextBox).ReadOnly)
                    Answer(box, "?")
                Next
                ' Single fails the test unless exactly one button is new since the last exercise.
                Dim button = Shown(form, "Loesung").Except(tried).Single()
                tried.Add(button)
                Environment.CurrentDirectory = NewFolder()
                ' On Unix, Path.Combine gives the relative path
                ' https:/host/Linear/Linear_<name>.pdf inside the new current folder.
                WriteProgram(Path.Combine("https:", Hosts(name), "Linear", "Linear_" & label.Name & ".pdf"), "")
                Dim failure = Record.Exception(Sub() Click(button))
                Assert.True(failure Is Nothing, label.Name & ": " & failure?.InnerException?.Message)
            Next
        Finally
            ' The current folder is process-wide and is restored even when a click fails.
            Environment.CurrentDirectory = oldFolder
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied with ToList because closing a form removes it from OpenForms during the loop.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        For Each folder In folders
            ' Deletes recursively, since folders contain the written scripts.
            Directory.Delete(folder, True)
        Next
    End Sub
End Class
