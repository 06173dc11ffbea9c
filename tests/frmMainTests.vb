' Drives a real frmMain as the program shows it: marks are typed into its text boxes by name
' and its buttons are clicked.
Public Class frmMainTests

    ' Every mark off its default, so that Clear has each one to put back.
    Private Const Marks As String = "txtOP1=4 txtOP2=3 txtOP3=2 txtOP4=1 txtOP5=0 txtOP6=4 txtID1=3 txtID2=4 " &
                                    "txtIO1=1 txtIO2=2 txtIO3=3 txtIO4=4 txtPE1=2 txtPE2=3 txtPE3=4 txtOther=2"

    ''' <summary>
    ''' Show raises the form's Load event, and DoEvents then handles pending window messages, so the
    ''' controls are ready before a test reads them.
    ''' </summary>
    Private Shared Function Shown() As frmMain
        Dim form As New frmMain
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Searching with True looks through nested containers too; indexing (0) throws when no
        ' control has the name, so a misspelled name fails the test.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Type(ByVal form As Form, ByVal marks As String)
        ' Pairs are split on single spaces and then on "=", so a value can't contain either
        ' character.
        For Each pair In marks.Split(" "c)
            Dim parts = pair.Split("="c)
            Find(form, parts(0)).Text = parts(1)
        Next
    End Sub

    Private Shared Sub Click(ByVal form As Form, ByVal name As String)
        ' PerformClick runs the button's Click handler before returning, so results can be read
        ' straight after.
        CType(Find(form, name), Button).PerformClick()
    End Sub

    Private Shared Function Results(ByVal form As Form) As String
        ' The labels are joined in a fixed order, so six blank labels give five spaces.
        Return String.Join(" ", From name In {"lblOP", "lblID", "lblIO", "lblPE", "lblOther", "lblScore"}
                                Select Find(form, name).Text)
    End Function

    <Fact>
    Public Sub StartShowsDefaultMarksAndTheTable()
        Using form = Shown()
            Assert.Equal("Programming Rubric", form.Text)
            Assert.Equal("5", Find(form, "txtPE3").Text)
            Assert.Equal("0", Find(form, "txtOther").Text)
            Assert.StartsWith("5 - ", Find(form, "Label1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsWeightedTotalsAndScore()
        Using form = Shown()
            Type(form, Marks)
            Click(form, "btnCalculate")
            Assert.Equal("14 14 10 18 2 58", Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearRestoresDefaultsAndBlanksResults()
        Using form = Shown()
            Type(form, Marks)
            Click(form, "btnCalculate")
            Click(form, "btnClear")
            For Each pair In Marks.Split(" "c)
                Dim name = pair.Split("="c)(0)
                Assert.Equal(If(name = "txtOther", "0", "5"), Find(form, name).Text)
            Next
            Assert.Equal("     ", Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub BadMarkShowsErrorAndKeepsTotals()
        ' Not a number, a mark above 5 and a negative mark.
        For Each bad In {"txtOther=abc", "txtIO4=6", "txtID2=-1"}
            Using form = Shown()
                ' This click with the default marks fills the totals that the last assertion
                ' expects to survive.
                Click(form, "btnCalculate")
                ' A valid change in every category, so a total written before the failure would show.
                Type(form, "txtOP1=1 txtID1=1 txtIO1=1 txtPE1=1 " & bad)
                Dim caption As String = Nothing
                ' Tick fires on the UI thread while the click's modal window runs its own message
                ' loop, so the handler can read and close that window.
                Dim closer As New Timer With {.Interval = 200}
                AddHandler closer.Tick, Sub()
                                            For Each open As Form In Application.OpenForms
                                                ' The first open form other than the one under test
                                                ' is taken as the error window. Closing it lets the
                                                ' click return; if no window opens, caption stays
                                                ' Nothing.
                                                If open IsNot form Then caption = open.Text : open.Close() : Exit For
                                            Next
                                        End Sub
                closer.Start()
                Click(form, "btnCalculate")
                ' Stopping the timer keeps it from closing a form in a later pass.
                closer.Stop()
                Assert.Equal("ERROR", caption)
                Assert.Equal("30 20 20 30 0 100", Results(form))
            End Using
        Next
    End Sub
End Class
