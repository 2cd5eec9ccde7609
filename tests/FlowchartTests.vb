Imports System.Threading
Imports System.Windows.Forms
Imports WindowsApplication123
Imports Xunit

Public Class FlowchartTests

    ''' <summary>Names of the visible controls, in sorted order.</summary>
    Private Shared Function Shown(ByVal form As Form) As String
        ' Only visible controls are listed, so hidden buttons and labels are left out. Sorting
        ' makes the string independent of the order the controls were added.
        Dim names = From c As Control In form.Controls Where c.Visible Select c.Name Order By Name
        Return String.Join(" ", names)
    End Function

    <Fact>
    Public Sub StartsThroughMyApplicationAndEndsWhenClosed()
        ' Calling the assembly's entry point with an empty argument array runs the program's real
        ' startup instead of constructing Form1 directly.
        Dim entry = GetType(Form1).Assembly.EntryPoint
        Dim run As New Thread(Sub() entry.Invoke(Nothing, New Object() {New String() {}}))
        ' A Windows Forms message loop needs a single-threaded apartment.
        run.SetApartmentState(ApartmentState.STA)
        run.Start()
        Dim form As Form = Nothing
        ' Polls up to 200 times at 50 ms each, about ten seconds, for the form to appear.
        For i = 1 To 200
            form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
            If form IsNot Nothing AndAlso form.Visible Then Exit For
            Thread.Sleep(50)
        Next
        Assert.NotNull(form)
        Assert.Equal("Flowchart Quest!", form.Text)
        ' Controls are read on the form's own thread, so the query goes through Invoke.
        Assert.Equal("Button1 Button2 Label1", form.Invoke(Function() Shown(form)))
        form.Invoke(Sub() form.Close())
        ' Join returns False if the thread is still alive after 10000 ms.
        Assert.True(run.Join(10000), "the program did not end when its window closed")
    End Sub

    ''' <summary>
    ''' Each path answers from the first question; steps lists the label shown after each answer.
    ''' Restart! then leads from the ending back to the first question.
    ''' </summary>
    <Theory>
    <InlineData("Yes Yes Yes", "Label2 Label3 Label5")>
    <InlineData("Yes Yes No", "Label2 Label3 Label4")>
    <InlineData("Yes No Yes Yes", "Label2 Label7 Label8 Label11")>
    <InlineData("Yes No Yes No Yes", "Label2 Label7 Label8 Label12 Label11")>
    <InlineData("Yes No Yes No No", "Label2 Label7 Label8 Label12 Label4")>
    <InlineData("Yes No No", "Label2 Label7 Label4")>
    <InlineData("No Yes", "Label6 Label9")>
    <InlineData("No No", "Label6 Label10")>
    Public Sub AnswersWalkTheFlowchartAndRestartReturnsToTheStart(ByVal answers As String, ByVal steps As String)
        Using form As New Form1()
            form.Show()
            Dim labels = steps.Split(" "c)
            Dim clicks = answers.Split(" "c)
            For i = 0 To clicks.Length - 1
                ' Any answer other than "Yes" clicks Button2.
                Dim button = If(clicks(i) = "Yes", "Button1", "Button2")
                DirectCast(form.Controls(button), Button).PerformClick()
                ' The last answer should show only Button3 beside the ending label. For example,
                ' "No Yes" expects "Button1 Button2 Label6" and then "Button3 Label9".
                Dim expected = If(i = clicks.Length - 1, "Button3 " & labels(i), "Button1 Button2 " & labels(i))
                Assert.Equal(expected, Shown(form))
            Next
            DirectCast(form.Controls("Button3"), Button).PerformClick()
            Assert.Equal("Button1 Button2 Label1", Shown(form))
        End Using
    End Sub
End Class
