<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("WindowsApplication1.Tests.ExitLast", "WindowsApplication1.Tests")>

''' <summary>
''' Answers what a job opens modally on the test's own thread: the file dialog gets the given path
''' and "Open" (or "Cancel" when no path is given), every other box is closed. Each title is noted.
''' Disposing deletes the given file.
''' </summary>
Public Class Modals
    Implements IDisposable

    Public ReadOnly Titles As New List(Of String)
    Private ReadOnly fileToOpen As String
    Private WithEvents ticker As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal fileToOpen As String = Nothing)
        Me.fileToOpen = fileToOpen
        ticker.Start()
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf box Is Main OrElse Not box.Visible Then Continue For
            Titles.Add(box.Text)
            Dim buttons = box.Controls.OfType(Of Button)()
            If Not buttons.Any(Function(b) b.Text = "Open") Then
                box.Close()
            ElseIf fileToOpen Is Nothing Then
                buttons.First(Function(b) b.Text = "Cancel").PerformClick()
            Else
                box.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileToOpen
                buttons.First(Function(b) b.Text = "Open").PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
        If fileToOpen IsNot Nothing Then File.Delete(fileToOpen)
    End Sub

    ''' <summary>Writes an fff file of the given lines and returns its path.</summary>
    Public Shared Function WriteFff(ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".fff")
        File.WriteAllLines(path, lines)
        Return path
    End Function
End Class

''' <summary>Runs the Exit job last: after Application.Exit, Mono shows no more modal boxes.</summary>
Public Class ExitLast
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(ByVal collections As IEnumerable(Of Abstractions.ITestCollection)) As IEnumerable(Of Abstractions.ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return collections.OrderBy(Function(c) c.DisplayName.EndsWith("ExitTest"))
    End Function
End Class
