' Each job of Form1 under Mono with a display (xvfb-run); all in one class, so they run one after another.
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensForm1AsMainForm()
        Dim shown As Form1 = Nothing
        ' Application.Idle fires once the entry point's message loop is running; the handler
        ' records a visible Form1 that has a background image, then closes every open form so the
        ' loop ends. ToList copies OpenForms because closing forms changes that collection.
        Dim closeAll As EventHandler = Sub()
                                           For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                               If TypeOf f Is Form1 AndAlso f.Visible AndAlso f.BackgroundImage IsNot Nothing Then shown = f
                                               f.Close()
                                           Next
                                       End Sub
        AddHandler Application.Idle, closeAll
        Try
            ' Runs the program's entry point with an empty argument array and blocks until its
            ' message loop returns.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Finally
            ' The handler is removed even on failure, so it cannot close forms in later tests.
            RemoveHandler Application.Idle, closeAll
        End Try
        Assert.NotNull(shown)
    End Sub

    ''' <summary>
    ''' The form is shown before the fields are filled, because PerformClick does nothing on a
    ''' button that cannot be selected.
    ''' </summary>
    Private Function Calculate(money As String, days As String) As Form1
        Dim f As New Form1
        f.Show()
        f.t_money.Text = money
        f.t_days.Text = days
        f.b_calc.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' The expected values match 1% simple interest per day: 1000 + 1000·10·0.01 = 1100, and 35000
    ''' + 35000·10000000·0.01 = 3500035000, which is beyond the Int32 range.
    ''' </summary>
    <Theory>
    <InlineData("1000", "10", "1100")>
    <InlineData("35000", "10000000", "3500035000")>
    Public Sub RechneShowsBalanceAfterSimpleInterest(money As String, days As String, balance As String)
        Using f = Calculate(money, days)
            Assert.Equal("In " & days & " Tagen hast du " & vbNewLine & balance & " Goldmünzen auf deinem Konto.", f.l_result.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DepositAbove35000IsCappedAndWrittenBack()
        ' 50000 is lowered to 35000, and 35000 + 35000·10·0.01 = 38500.
        Using f = Calculate("50000", "10")
            Assert.Equal("35000", f.t_money.Text)
            Assert.Equal("In 10 Tagen hast du " & vbNewLine & "38500 Goldmünzen auf deinem Konto.", f.l_result.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("1000", "")>
    <InlineData("abc", "10")>
    Public Sub EmptyOrNonNumericFieldShowsErrorBox(money As String, days As String)
        Dim caption As String = Nothing
        ' The error box is modal: this timer ticks in its loop and closes it.
        Using closer As New Timer With {.Interval = 100}
            ' Records the caption of any form other than Form1 and closes it, which lets
            ' PerformClick return.
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x IsNot Form1).ToList()
                                            caption = box.Text
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            Using f = Calculate(money, days)
                Assert.Equal("Fehler", caption)
                ' The label keeps its initial text, and an invalid deposit is not written back.
                Assert.Equal("Noch nichts berrechnet", f.l_result.Text)
                Assert.Equal(money, f.t_money.Text)
            End Using
        End Using
    End Sub
End Class
