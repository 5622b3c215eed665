Imports System.IO
Imports Xunit

''' <summary>
''' Each test opens a fresh frmMain through Ui.Open, which shows it and pumps messages. The test
''' then drives it only by focus, typing, clicks and menus, so the form's own event handlers produce
''' every value that is checked.
''' </summary>
Public Class FormTests

    <Fact>
    Sub Start_ShowsDefaultsWithTheirSiValues()
        Using form = Open()
            Assert.Equal("Dispersion Calc", form.Text)
            ' Both sequences are compared element by element in order, so each box or label name
            ' must stay at the same position as its expected text.
            Assert.Equal({"49.2", "3740", "1771", "19.68", "20", "15.66", "6.56", "46.25"},
                         {"txtBuildingHeight", "txtVolumeFlowRate", "txtExitVelocity", "txtExitDiameter", "txtStackHeight", "txtStackHeightWindSpeed", "txtReceptorHeight", "txtDownwindDistance"}.Select(Function(n) Text(form, n)))
            Assert.Equal({"15.00", "1.77", "9.00", "0.50", "6.10", "7.00", "2.00", "14.10"},
                         {"lblBuildingHeightSI", "lblVolumeFlowRateSI", "lblExitVelocitySI", "lblExitDiameterSI", "lblStackHeightSI", "lblStackHeightWindSpeedSI", "lblReceptorHeightSI", "lblDownwindDistanceSI"}.Select(Function(n) Text(form, n)))
            Assert.Equal("Suburban", Text(form, "comboSurfaceClassification"))
            Assert.NotNull(CType(form.Controls("pbEvrebex"), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Sub EditInput_RefreshesSiLabelAndDerivedDiameterOrVelocity()
        Using form = Open()
            ' Type moves the focus on to the next box before the label is read, so the refresh is
            ' checked after the box has been left.
            Type(form, "txtBuildingHeight", "60")
            Assert.Equal("18.29", Text(form, "lblBuildingHeightSI"))
            ' Retyping the default diameter keeps the velocity at 1771. That is consistent with d
            ' = √(4Q/πV): Q 3740 and V 1771 give 1.64 ft, which is 19.68 in.
            Type(form, "txtExitDiameter", "19.68")
            Assert.Equal("1771", Text(form, "txtExitVelocity"))
            ' A 24 in diameter is 2 ft, so the area is π ft² and the velocity becomes 3740 ÷ π =
            ' 1190.48.
            Type(form, "txtExitDiameter", "24")
            Assert.Equal("1190.48", Text(form, "txtExitVelocity"))
            Assert.Equal("0.61", Text(form, "lblExitDiameterSI"))
            ' The velocity stays at 1190.48 while the diameter is recomputed. A flow of 5000 gives
            ' an area of 4.2 ft² and a diameter of 2.3125 ft, which is 27.75 in.
            Type(form, "txtVolumeFlowRate", "5000")
            Assert.Equal("27.75", Text(form, "txtExitDiameter"))
            Assert.Equal("0.71", Text(form, "lblExitDiameterSI"))
        End Using
    End Sub

    <Fact>
    Sub EditInput_TextThatIsNoNumberIsRefused()
        Using form = Open()
            ' A refused value keeps the focus in its box, and the SI label keeps its old 6.10. The
            ' next Type has to replace the text before the box can be left.
            Type(form, "txtStackHeight", "abc")
            Assert.True(form.Controls("txtStackHeight").Focused)
            Assert.Equal("6.10", Text(form, "lblStackHeightSI"))
            Type(form, "txtStackHeight", "30")
            Assert.Equal("9.15", Text(form, "lblStackHeightSI"))
        End Using
    End Sub

    <Theory>
    <InlineData(0, "0.050")>
    <InlineData(1, "0.650")>
    <InlineData(2, "2.000")>
    Sub ChooseSurface_ThenCalculateUsesIt(index As Integer, zo As String)
        Using form = Open()
            Dim combo = CType(form.Controls("comboSurfaceClassification"), ComboBox)
            ' Focusing the combo first means the button's Focus call in Click leaves the combo, as
            ' a user's click would.
            combo.Focus()
            combo.SelectedIndex = index
            Click(form, "btnCalculate")
            Assert.Equal(zo, Text(form, "lblZoResult"))
        End Using
    End Sub

    <Fact>
    Sub Calculate_FillsResultsAndLocksInputs()
        Using form = Open()
            ' These default results match ModelTests' default outputs, such as "1 : 463.3", so the
            ' form and the model agree.
            Click(form, "btnCalculate")
            Assert.Equal("1 : 463.3", Text(form, "lblDilutionRatioResult"))
            Assert.Equal("1222.7", Text(form, "lblCmResult"))
            Assert.Equal("5.059", Text(form, "lblFmResult"))
            Assert.Equal("0.857", Text(form, "lblHdResult"))
            Assert.True(form.Controls("lblDilutionRatioResult").Visible)
            Assert.False(form.Controls("txtBuildingHeight").Enabled)
            Assert.False(form.Controls("comboSurfaceClassification").Enabled)
            Assert.False(form.Controls("btnCalculate").Visible)
            Assert.True(form.Controls("btnResetCalc").Visible)
        End Using
    End Sub

    <Fact>
    Sub Reset_ClearsResultsAndUnlocksInputs_ThenNewInputsGiveANewResult()
        Using form = Open()
            Click(form, "btnCalculate")
            Click(form, "btnResetCalc")
            ' A reset result label holds eight spaces rather than an empty string, so the exact
            ' text is compared.
            Assert.Equal("        ", Text(form, "lblFmResult"))
            Assert.False(form.Controls("lblDilutionRatioResult").Visible)
            Assert.False(form.Controls("lblCmResult").Visible)
            Assert.True(form.Controls("txtBuildingHeight").Enabled)
            Assert.True(form.Controls("btnCalculate").Visible)
            Assert.False(form.Controls("btnResetCalc").Visible)

            ' After the reset the boxes accept input again, and a new distance must give a
            ' different ratio in the same "1 : " form.
            Type(form, "txtDownwindDistance", "100")
            Click(form, "btnCalculate")
            Assert.NotEqual("1 : 463.3", Text(form, "lblDilutionRatioResult"))
            Assert.StartsWith("1 : ", Text(form, "lblDilutionRatioResult"))
        End Using
    End Sub

    <Fact>
    Sub Print_SendsTheWindowToTheDefaultPrinter()
        ' PDFs in the PDF folder of the user profile are counted before printing. The test can
        ' pass only if the default printer writes its output there as a PDF file.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Length, 0)
        Using form = Open()
            Click(form, "btnCalculate")
            ' AnswerDialog confirms the print dialog with OK; otherwise the modal dialog would
            ' block the menu click.
            AnswerDialog(Sub() Menu(form, "FileToolStripMenuItem", "PrintToolStripMenuItem"))
            ' Printing must leave the menu strip shown and the form still in its calculated state.
            Assert.True(form.MainMenuStrip.Visible)
            Assert.True(form.Controls("btnResetCalc").Visible)
            Assert.False(form.Controls("btnCalculate").Visible)
        End Using
        ' The file may appear only after the form is gone, so the folder is polled every half
        ' second for up to 60 seconds.
        Dim waited = Stopwatch.StartNew()
        While waited.Elapsed.TotalSeconds < 60 AndAlso
              (Not Directory.Exists(folder) OrElse Directory.GetFiles(folder, "*.pdf").Length = before)
            Threading.Thread.Sleep(500)
        End While
        Assert.True(Directory.GetFiles(folder, "*.pdf").Length > before, "no PDF from the printer")
    End Sub

    <Fact>
    Sub Exit_ClosesTheWindow()
        ' No Using block is needed here, because the Exit item is expected to dispose the form.
        Dim form = Open()
        Menu(form, "FileToolStripMenuItem", "ExitToolStripMenuItem")
        Assert.True(form.IsDisposed)
    End Sub

    <Theory>
    <InlineData("VersionToolStripMenuItem1", "Dispersion Calc, version 1.0")>
    <InlineData("ContactToolStripMenuItem", "For questions about this program, ask the person or team who gave it to you.")>
    Sub About_ShowsTheSettingsMessage(item As String, expected As String)
        Using form = Open()
            ' AnswerDialog reads the message box text from its private msgbox_text field, then
            ' clicks OK so that Menu can return.
            Assert.Equal(expected, AnswerDialog(Sub() Menu(form, "AboutToolStripMenuItem", item)))
        End Using
    End Sub
End Class
