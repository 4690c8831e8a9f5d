' The forms share Mono's one UI thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new folder, made the current directory, that holds a University.db made
''' from src/University.sql. A timer closes every message box the forms show and keeps its text
''' in Messages.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly OldDirectory As String = Directory.GetCurrentDirectory()
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Opened As New List(Of Form)
    Private WithEvents MessageCloser As New Timer With {.Interval = 50}

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
        Run(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "University.sql")))
        MessageCloser.Start()
    End Sub

    ''' <summary>Runs SQL on University.db with the values bound to its "?" markers in order, and
    ''' returns the first column of the first row.</summary>
    Protected Function Run(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using conn As New SqliteConnection("Data Source=University.db"), cmd As New SqliteCommand(sql, conn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue(Nothing, value)
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Creates the form with the key in its Tag, as Start does, and shows it so that Load
    ''' runs.</summary>
    Protected Function Open(Of T As {Form, New})(Optional ByVal key As String = Nothing) As T
        Dim frm As New T
        If key IsNot Nothing Then frm.Tag = key
        Opened.Add(frm)
        frm.Show()
        Return frm
    End Function

    ''' <summary>Raises the text box's KeyPress as a typed key would; True when the key is let
    ''' through.</summary>
    Protected Shared Function Takes(ByVal box As TextBox, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
        Return Not e.Handled
    End Function

    Private Sub MessageCloser_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles MessageCloser.Tick
        For Each box As Form In Application.OpenForms
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Controls.OfType(Of Button)().First().PerformClick()
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MessageCloser.Dispose()
        For Each frm As Form In Opened
            frm.Dispose()
        Next
        Directory.SetCurrentDirectory(OldDirectory)
        Directory.Delete(Folder, True)
    End Sub
End Class
