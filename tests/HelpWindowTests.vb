Imports ObreLia.My
Imports ObreLia.My.Resources

''' <summary>
''' The help window as the main window opens it: BtnHelp_Click sets intHelpItem from the number in
''' the Help button's name and then shows frmHelp (modal there; shown non-modally here, but for
''' the test of a Help button's click).
''' </summary>
Public Class HelpWindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseProgram()
    End Sub

    Private Shared Function OpenHelpFromButton(intButtonNumber As Integer) As ObreLia.frmHelp
        MyProject.Forms.Windows_Environment_Assessment_Standard.intHelpItem = intButtonNumber
        Dim help As ObreLia.frmHelp = MyProject.Forms.frmHelp
        help.Show()
        Return help
    End Function

    <Fact>
    Public Sub HelpButtonOpensHelpOnItsTopic()
        Dim help = OpenHelpFromButton(15)                       ' btnHelp15, Startup Commands
        Try
            Assert.Equal("Startup Commands", help.tvHelpItems.SelectedNode.Text)
            Assert.Equal(Resources_Help.Startup_Commands_Text, help.txtHelpText.Text)
            Assert.NotNull(help.picInformation.Image)
        Finally
            help.Close()
        End Try
    End Sub

    <Fact>
    Public Sub HelpButtonOfATabOpensTheHelpOnce()
        Dim main = StartProgram("")
        main.tabCtlInformation.SelectTab(main.tabIPV4NetworkTables)

        Dim Shown = AnswerModals(Sub() main.btnHelp38.PerformClick())

        Assert.Equal({MyProject.Forms.frmHelp.Text}, Shown)
    End Sub

    <Fact>
    Public Sub NextAndPreviousStepThroughTopicsAndShowTheirText()
        Dim help = OpenHelpFromButton(43)                       ' btnHelp43, Show Assessment Report
        Try
            help.btnNext.PerformClick()
            Assert.Equal("Actions Menu", help.tvHelpItems.SelectedNode.Text)
            Assert.Equal(Resources_Help.Actions_Menu_Text, help.txtHelpText.Text)
            help.btnNext.PerformClick()
            Assert.Equal("Information Tabs Menu", help.tvHelpItems.SelectedNode.Text)
            Assert.Equal(Resources_Help.Information_Tabs_Menu_Text, help.txtHelpText.Text)
            help.btnPrevious.PerformClick()
            help.btnPrevious.PerformClick()
            Assert.Equal("Show Assessment Report", help.tvHelpItems.SelectedNode.Text)
            Assert.Equal(Resources_Help.Search_Text, help.txtHelpText.Text)
        Finally
            help.Close()
        End Try
    End Sub
End Class
