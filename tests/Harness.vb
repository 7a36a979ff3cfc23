Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs Form1 as the program does, with the current folder set to a temporary one that
''' holds a fresh clickbank.mdb made from the shipped clickbank.sql.
''' </summary>
Public MustInherit Class Harness
    Implements IDisposable

    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly Property DatabaseFile As String
        Get
            Return Path.Combine(Folder, "clickbank.mdb")
        End Get
    End Property
    Private openedForm As Form1

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "clickbank.sql")))
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Form1, shown on first use so that its Load runs.</summary>
    Protected ReadOnly Property Window As Form1
        Get
            If openedForm Is Nothing Then
                dialogWatch = New Timer() With {.Interval = 20, .Enabled = True}
                openedForm = New Form1()
                openedForm.Show()
            End If
            Return openedForm
        End Get
    End Property

    ''' <summary>Runs SQL on the test's database, with the values bound to its ? marks in order.</summary>
    Protected Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using database As New SqliteConnection("Data Source=" & DatabaseFile), command As New SqliteCommand(sql, database)
            For Each value In values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            database.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first column of every row that the query returns, as text.</summary>
    Protected Function Rows(ByVal sql As String) As List(Of String)
        Dim values As New List(Of String)
        Using database As New SqliteConnection("Data Source=" & DatabaseFile), command As New SqliteCommand(sql, database)
            database.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    values.Add(Convert.ToString(reader(0)))
                End While
            End Using
        End Using
        Return values
    End Function

    Protected Function Listed() As List(Of String)
        Return Window.opportunities.Items.Cast(Of Object)().Select(Function(item) CStr(item)).ToList()
    End Function

    Protected Sub Browse(ByVal category As String, ByVal subCategory As String)
        Window.category.SelectedIndex = Window.category.Items.IndexOf(category)
        Window.subcategory.SelectedIndex = Window.subcategory.Items.IndexOf(subCategory)
    End Sub

    Protected Sub Check(ByVal ParamArray titles() As String)
        For Each title In titles
            Window.opportunities.SetItemChecked(Window.opportunities.Items.IndexOf(title), True)
        Next
    End Sub

    Private replies As New Queue(Of String)
    Private ReadOnly shown As New List(Of String)
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents dialogWatch As Timer

    ''' <summary>
    ''' Runs an action of the window and answers each modal dialog that it opens, in order: a dialog
    ''' with a text box gets the answer typed and OK pressed, any other the button of that text.
    ''' Returns what each dialog showed: "caption|message" for a message box, else "caption|" and the
    ''' text of its controls, a RichTextBox's lines joined by "/". A dialog that no answer is left
    ''' for is cancelled, and fails the test.
    ''' </summary>
    Protected Function Answer(ByVal action As Action, ByVal ParamArray answers() As String) As List(Of String)
        replies = New Queue(Of String)(answers)
        action()
        Assert.Empty(replies)
        Dim dialogs As New List(Of String)(shown)
        shown.Clear()
        Return dialogs
    End Function

    Private Sub AnswerDialog() Handles dialogWatch.Tick
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
        If dialog Is Nothing Then Return
        answered.Add(dialog)
        Dim controls = dialog.Controls.Cast(Of Control)()
        Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        shown.Add(dialog.Text & "|" & If(message IsNot Nothing, CStr(message.GetValue(dialog)), String.Join("|", controls.Select(Function(c) If(TypeOf c Is RichTextBox, String.Join("/", DirectCast(c, RichTextBox).Lines), c.Text)))))
        Dim reply = If(replies.Count > 0, replies.Dequeue(), "")
        Dim input = controls.OfType(Of TextBox)().FirstOrDefault()
        If input IsNot Nothing Then input.Text = reply : reply = "OK"
        Dim button = controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = reply)
        If button IsNot Nothing Then button.PerformClick() Else dialog.DialogResult = DialogResult.Cancel
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If openedForm IsNot Nothing Then openedForm.Dispose() : dialogWatch.Dispose()
        Environment.CurrentDirectory = startFolder
        Directory.Delete(Folder, True)
        Assert.Empty(shown)
    End Sub
End Class
