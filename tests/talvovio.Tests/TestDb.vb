' Test helpers: point the program at the SQL Server stand-in that tests/run.sh started, give a test a fresh company
' (through the program's own createBook/addTables), and answer the program's message boxes and dialogs so a job can
' run through its forms headless under Xvfb.
Imports System.Reflection

Public Module TestDb
    Public Sub UseServer()
        Class_center.mmsrv = If(Environment.GetEnvironmentVariable("TALVOVIO_TEST_SERVER"), "127.0.0.1,14331")
        Class_center.tahesh = ";Integrated Security=True;"
        Class_center.Basedibi = "iti_books"
    End Sub

    ''' <summary>Creates a new company book, made active, with its tables, seed rows and upgrades; returns its database.</summary>
    Public Function NewBook() As String
        UseServer()
        If Not Class_center.CheckDBBooksExists() Then
            Assert.True(Class_center.createBaseDB())
            Assert.True(Class_center.AddTablesToBase())
        End If
        Dim code As Integer = CInt(Class_center.LastIDforBooks())
        Using d As New Dialogs()
            Dim created As Boolean = Class_center.createBook(code, Class_center.LastNameforBooks(), "Company " & code, "", "", "", "", "", "")
            Assert.True(created, String.Join(" / ", d.Texts))
        End Using
        Assert.True(Class_center.addTables())
        Class_alters.Update_tables01()
        Return Class_center.ActiveDataBase()
    End Function

    ''' <summary>Runs one SQL text with parameters (name, value pairs) on the active company and returns its first value.</summary>
    Public Function Scalar(sql As String, ParamArray nameValues() As Object) As Object
        Using cn As New SqlConnection(Class_center.ActiveDBConnection()), cmd As New SqlCommand(sql, cn)
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                cmd.Parameters.AddWithValue(nameValues(i), nameValues(i + 1))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Clicks the content of a grid's cell.</summary>
    Public Sub Click(g As DataGridView, column As DataGridViewColumn, row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(column.Index, row)})
    End Sub

    ''' <summary>The values a grid shows in a column.</summary>
    Public Function Shown(column As DataGridViewColumn) As List(Of String)
        Return column.DataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(column.Index).Value)).ToList()
    End Function

    Public Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In AllControls(x)
                Yield y
            Next
        Next
    End Function

    ''' <summary>Answers an Open or Save dialog with the file name path and its button.</summary>
    Public Function FileDialog(path As String, button As String) As Action(Of Form)
        Return Sub(f As Form)
                   Dim box = AllControls(f).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = path
                   AllControls(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
               End Sub
    End Function
End Module

''' <summary>While it lives, closes each message box the program shows (recording its text, answering with Answer)
''' and hands every other modal form to OnDialog.</summary>
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Public OnDialog As Action(Of Form)
    Private ReadOnly _seen As New HashSet(Of Form)
    Private WithEvents _timer As New Timer With {.Interval = 50}

    Public Sub New(Optional onDialog As Action(Of Form) = Nothing)
        ' A quit that an earlier form posted (Application.Exit) would end the next modal loop at once.
        Application.DoEvents()
        Me.OnDialog = onDialog
        For Each f As Form In Application.OpenForms
            _seen.Add(f)
        Next
        _timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles _timer.Tick
        _seen.RemoveWhere(Function(f) Not f.Visible)       ' a form shown again (e.g. a default instance) is a new dialog
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().FullName.EndsWith("MessageBoxForm") Then
                Texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                ' Mono's message box buttons set the form's DialogResult in their Click handlers, so the answer is set there.
                f.DialogResult = Answer
            ElseIf f.Modal AndAlso Not _seen.Contains(f) Then
                _seen.Add(f)
                AddHandler f.VisibleChanged, AddressOf Hidden
                If OnDialog IsNot Nothing Then OnDialog(f) Else f.Close()
            End If
        Next
    End Sub

    ' A dialog hidden between two ticks and shown again (a default instance) is a new dialog as well.
    Private Sub Hidden(sender As Object, e As EventArgs)
        Dim f As Form = sender
        If f.Visible Then Exit Sub
        RemoveHandler f.VisibleChanged, AddressOf Hidden
        _seen.Remove(f)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub
End Class
