' The program, run through its default form instances as a user runs it.
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' Subclassing the application is what lets the test call OnCreateMainForm and read MainForm,
    ''' both protected, so the startup form can be checked without running the message loop.
    ''' </summary>
    Private Class App
        Inherits 门窗幕墙物理性能.My.MyApplication
        Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' These default instances are shared by every test, so a form's state lasts until Dispose sets
    ''' it to Nothing and the next access builds a new one.
    ''' </summary>
    Private ReadOnly Property Forms As 门窗幕墙物理性能.My.MyProject.MyForms = 门窗幕墙物理性能.My.Forms

    ''' <summary>
    ''' xUnit builds a new ProgramTests for each test, so each test starts with a freshly shown
    ''' Properties form.
    ''' </summary>
    Public Sub New()
        Forms.Properties.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.GSJS = Nothing
        Forms.Properties = Nothing
    End Sub

    ''' <summary>
    ''' Clicking the real button runs the Properties handler, so the calculator returned is the same
    ''' default instance a user would open.
    ''' </summary>
    Private Function OpenCalculator() As GSJS
        Forms.Properties.GSJSButton.PerformClick()
        Return Forms.GSJS
    End Function

    <Fact>
    Sub StartOpensPropertiesWithItsField()
        ' OnCreateMainForm must give back the default Properties instance, not a separate copy.
        Dim main = New App().CreatedMainForm()
        Assert.Same(Forms.Properties, main)
        Assert.Contains(Forms.Properties.GSL, main.Controls.Cast(Of Control)())
        Assert.Contains(Forms.Properties.GSJSButton, main.Controls.Cast(Of Control)())
    End Sub

    <Fact>
    Sub ButtonOpensCalculatorWithDefaultsAndKeepsEntriesAfterPick()
        Dim calc = OpenCalculator()
        Assert.True(calc.Visible)
        Assert.NotNull(calc.Icon)
        Assert.Equal("单片玻璃", calc.LX.Text)
        Assert.Equal("6", calc.GLASS1.Text)
        calc.GLASS1.Text = "8"
        calc.Js.PerformClick()
        calc.OK.PerformClick()
        ' OK hides the calculator instead of closing it, so reopening gives the same object, and
        ' the 8 entered earlier gives 30.703 where the default 6 gives 29.016.
        Assert.Same(calc, OpenCalculator())
        Assert.True(calc.Visible)
        Assert.Equal("8", calc.GLASS1.Text)
        Assert.Equal("30.703", calc.GSL.Text)
    End Sub

    <Theory>
    <InlineData("单片玻璃", "", "", "", "", "空气层厚度:")>
    <InlineData("中空玻璃", "6", "", "12", "", "空气层厚度:")>
    <InlineData("夹层玻璃", "6", "", "", "0.76", "空气层厚度:")>
    <InlineData("中空夹层玻璃", "6", "6", "12", "0.76", "空气层厚度:")>
    <InlineData("双中空玻璃", "6", "6", "24", "", "空气层总厚度:")>
    Sub TypeEnablesItsEntriesWithDefaults(type As String, glass2 As String, glass3 As String, air As String, jiao As String, airLabel As String)
        Dim calc = OpenCalculator()
        ' Switching through other types first makes the asserts check what selecting the target
        ' type sets, not what was left from an earlier type.
        calc.LX.SelectedItem = "双中空玻璃"
        calc.LX.SelectedItem = "夹层玻璃"
        calc.LX.SelectedItem = type
        ' An empty expected text also means the entry must be disabled.
        For Each pair In {(calc.GLASS2, glass2), (calc.GLASS3, glass3), (calc.AIR, air), (calc.Jiao, jiao)}
            Assert.Equal(pair.Item2, pair.Item1.Text)
            Assert.Equal(pair.Item2 <> "", pair.Item1.Enabled)
        Next
        Assert.Equal(airLabel, calc.Label2.Text)
    End Sub

    <Theory>
    <InlineData("单片玻璃", Nothing, "29.016")>
    <InlineData("中空玻璃", Nothing, "34.280")>
    <InlineData("夹层玻璃", Nothing, "38.580")>
    <InlineData("夹层玻璃", "0.38", "37.080")>
    <InlineData("夹层玻璃", "1.14", "39.080")>
    <InlineData("夹层玻璃", "1.52", "40.080")>
    <InlineData("中空夹层玻璃", Nothing, "42.157")>
    <InlineData("双中空玻璃", Nothing, "37.857")>
    Sub ComputeUsesTheFormulaOfTheType(type As String, jiao As String, expected As String)
        Dim calc = OpenCalculator()
        calc.LX.SelectedItem = type
        ' With Nothing, Jiao keeps the 0.76 default, which gives 38.580, between 37.080 for 0.38
        ' and 39.080 for 1.14.
        If jiao IsNot Nothing Then calc.Jiao.SelectedItem = jiao
        calc.Js.PerformClick()
        Assert.Equal(expected, calc.GSL.Text)
    End Sub

    <Fact>
    Sub PickPutsResultInMainFieldAndHides()
        Dim calc = OpenCalculator()
        calc.Js.PerformClick()
        calc.OK.PerformClick()
        Assert.False(calc.Visible)
        Assert.Equal("29.016", Forms.Properties.GSL.Text)
    End Sub

    <Fact>
    Sub PickWithEmptyResultLeavesMainField()
        Forms.Properties.GSL.Text = "30"
        Dim calc = OpenCalculator()
        ' Picking before any computation leaves GSL empty, so the main field keeps 30.
        calc.OK.PerformClick()
        Assert.False(calc.Visible)
        Assert.Equal("30", Forms.Properties.GSL.Text)
        ' A cleared thickness gives no result, not an infinite one.
        OpenCalculator().GLASS1.Text = ""
        ' The reopened calculator is calc itself, so the cleared GLASS1 applies here.
        calc.Js.PerformClick()
        Assert.Equal("", calc.GSL.Text)
        calc.OK.PerformClick()
        Assert.Equal("30", Forms.Properties.GSL.Text)
    End Sub
End Class
