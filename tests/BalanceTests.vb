Imports System.ComponentModel
Imports System.Drawing
Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' The balance labels' colours and the 潜伏GOLD total, and the rules beneath them.
''' </summary>
Public Class BalanceTests

    <Fact>
    Public Sub BalanceColoursMarkHighGoldAndPointsAndAnyTickets()
        Using form As New Form1()
            ' Each pair straddles a boundary: 1001G is red but 1000G black, 101PT blue but 100PT
            ' black, and a ticket count of 1枚 already turns green.
            form.Label6.Text = "1001G"
            Assert.Equal(Color.Red, form.Label6.ForeColor)
            form.Label6.Text = "1000G"
            Assert.Equal(Color.Black, form.Label6.ForeColor)
            form.Label4.Text = "101PT"
            Assert.Equal(Color.Blue, form.Label4.ForeColor)
            form.Label4.Text = "100PT"
            Assert.Equal(Color.Black, form.Label4.ForeColor)
            form.Label64.Text = "1枚"
            Assert.Equal(Color.Green, form.Label64.ForeColor)
            form.Label64.Text = "0枚"
            Assert.Equal(Color.Black, form.Label64.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub HiddenGoldSumsTheNineGoldValuesWithDiceHalvedAndSevenFlashAThird()
        Using form As New Form1()
            form.Label6.Text = "1000G"
            form.Label8.Text = "200G"
            form.Label15.Text = "30G"
            form.Label19.Text = "4G"
            form.Label23.Text = "7G"
            ' The later labels use the full-width Ｇ, but GetNumber keeps only digits, so the width
            ' of the suffix does not change the sum.
            form.Label118.Text = "500Ｇ"
            form.Label123.Text = "60Ｇ"
            form.Label165.Text = "11Ｇ"
            form.Label184.Text = "5Ｇ"
            ' 1000 + 200 + 30 + 4 + 7 / 2 (4) + 500 + 60 + 11 / 3 (4) + 5
            Assert.Equal("潜伏GOLD:1807G", form.Label180.Text)
            ' A value with no number counts as 0.
            form.Label6.Text = "G"
            ' Dropping the 1000 leaves 807, and the total is asserted straight after the
            ' assignment, so it is rebuilt whenever one of these labels changes.
            Assert.Equal("潜伏GOLD:807G", form.Label180.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetNumberKeepsOnlyTheDigits()
        Using form As New Form1()
            ' Commas, markup and letters are all dropped, leaving 1250; a string with no digits
            ' comes back empty, which the gold sum counts as 0.
            Assert.Equal("1250", form.GetNumber("n>1,250</span>pt"))
            Assert.Equal("", form.GetNumber("枚"))
        End Using
    End Sub

    <Fact>
    Public Sub ProgressShowsGetNowExceptOnMultiplesOfTwenty()
        Using form As New Form1()
            ' bw is a private field, so reflection is needed to reach it; outside a run,
            ' ReportProgress raises ProgressChanged on the calling thread, so tbProgress can be
            ' checked at once.
            Dim bw As BackgroundWorker = GetType(Form1).GetField("bw", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
            bw.ReportProgress(12)
            Assert.Equal("GetNow!", form.tbProgress.Text)
            bw.ReportProgress(40)
            Assert.Equal("", form.tbProgress.Text)
        End Using
    End Sub

End Class
