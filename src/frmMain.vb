' Runs a dilution calculation form: a DilutionInputs object made on load holds the inputs, and its
' properties are bound to the text boxes, the surface combo and the SI labels. Calculate builds a
' DilutionOutputs from that object, binds the result labels to it, locks the inputs and swaps the
' buttons. Reset undoes those steps in reverse order and drops the output object. On load, the
' input object must exist before the combo is filled, because selecting a combo item runs a
' handler that writes to it. Printing briefly hides the menu and buttons so the page shows only
' the data.
Imports Microsoft.VisualBasic.PowerPacks.Printing

Public Class frmMain
    ''' <summary>
    ''' Created once in frmMain_Load and kept for the form's lifetime. Every input binding and the
    ''' PropertyChanged handler point at this one instance, so replacing it would leave them on the
    ''' old object.
    ''' </summary>
    Dim _dilutionInputMain As DilutionInputs
    ''' <summary>
    ''' Stays Nothing until Calculate is clicked, and is set back to Nothing on reset.
    ''' </summary>
    Dim _dilutionOutputMain As DilutionOutputs

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ContactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContactToolStripMenuItem.Click
        MsgBox(My.Settings.ContactMessage)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        ' Only one of the two buttons is visible, depending on the mode, so their states are saved
        ' and restored as they were. The menu strip is always shown again afterwards.
        Dim calcBtnVis As Boolean = Me.btnCalculate.Visible
        Dim resetCalcBtnVis As Boolean = Me.btnResetCalc.Visible
        Me.MenuStrip1.Visible = False
        Me.btnCalculate.Visible = False
        Me.btnResetCalc.Visible = False
        ' PrintForm captures the form as it looks at print time, so the controls hidden above stay
        ' off the page.
        Dim Pform = New PrintForm(Me)
        Pform.Print(True, PrintForm.PrintMode_ENUM.FitToPage, "PrintForm", "")
        Me.MenuStrip1.Visible = True
        Me.btnCalculate.Visible = calcBtnVis
        Me.btnResetCalc.Visible = resetCalcBtnVis
    End Sub

    Private Sub VersionToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VersionToolStripMenuItem1.Click
        MsgBox(My.Settings.VersionMessage)
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must come before InitSurfaceClassificationCombo: setting SelectedIndex there raises
        ' SelectedIndexChanged, and that handler writes to this object, which would still be
        ' Nothing in the other order.
        Me._dilutionInputMain = New DilutionInputs(49.2F, 3740, 1771, 20.0F, 0.65F, 15.66F,
                                                   6.56F, 46.25F)
        Call Me.InitSurfaceClassificationCombo()
        ' Runs after the combo is filled, so the SelectedValue binding can match the object's
        ' value against existing items.
        Call Me.init_input_data_bindings()
    End Sub

    Private Sub InitSurfaceClassificationCombo()
        ' Each item is a DictionaryEntry. "Key" shows its text and "Value" supplies the float used
        ' as the surface classification.
        comboSurfaceClassification.DisplayMember = "Key"
        comboSurfaceClassification.ValueMember = "Value"
        comboSurfaceClassification.Items.Add(New DictionaryEntry("Flat, Airport, Grasslands", 0.05F))
        comboSurfaceClassification.Items.Add(New DictionaryEntry("Suburban", 0.65F))
        comboSurfaceClassification.Items.Add(New DictionaryEntry("Urban", 2.0F))
        ' DropDownList blocks typed text, so once an index is set the selection is always one of
        ' the three entries.
        comboSurfaceClassification.DropDownStyle = ComboBoxStyle.DropDownList
        ' Index 1 selects 0.65, the same value the constructor in frmMain_Load passes, so the combo
        ' and the input object agree at start.
        comboSurfaceClassification.SelectedIndex = 1
    End Sub

    Private Sub init_input_data_bindings()
        ' Two-way Text bindings. Typed text is converted to the property's type and pushed into
        ' the input object when the text box validates.
        txtBuildingHeight.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"BuildingHeight"))
        txtVolumeFlowRate.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"VolumeFlowRate"))
        txtExitVelocity.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"ExitVelocity"))
        txtExitDiameter.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"ExitDiameter"))
        txtStackHeight.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"StackHeight"))
        txtStackHeightWindSpeed.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"StackHeightWindSpeed"))
        txtReceptorHeight.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"ReceptorHeight"))
        txtDownwindDistance.DataBindings.Add(new Binding("Text",Me._dilutionInputMain,"DownwindDistance"))
        ' DataSourceUpdateMode.Never makes this binding read-only. Writes to SurfaceClassification
        ' go through comboSurfaceClassification_SelectedIndexChanged instead.
        comboSurfaceClassification.DataBindings.Add(new Binding("SelectedValue",Me._dilutionInputMain,"SurfaceClassification",True,DataSourceUpdateMode.Never))
        ' The SI labels only display values. Passing True enables formatting, which the
        ' FormatString settings below require.
        lblBuildingHeightSI.DataBindings.Add("Text",Me._dilutionInputMain,"BuildingHeightSi",True)
        lblVolumeFlowRateSI.DataBindings.Add("Text",Me._dilutionInputMain,"VolumeFlowRateSi",True)
        lblExitVelocitySI.DataBindings.Add("Text",Me._dilutionInputMain,"ExitVelocitySi",True)
        lblExitDiameterSI.DataBindings.Add("Text",Me._dilutionInputMain,"ExitDiameterSi",True)
        lblStackHeightSI.DataBindings.Add("Text",Me._dilutionInputMain,"StackHeightSi",True)
        lblStackHeightWindSpeedSI.DataBindings.Add("Text",Me._dilutionInputMain,"StackHeightWindSpeedSi",True)
        lblReceptorHeightSI.DataBindings.Add("Text",Me._dilutionInputMain,"ReceptorHeightSi",True)
        lblDownwindDistanceSI.DataBindings.Add("Text",Me._dilutionInputMain,"DownwindDistanceSi",True)

        ' DataBindings(0) is the single binding added to each label just above. "f2" shows two
        ' decimals, so 3.14159 displays as 3.14.
        Me.lblBuildingHeightSI.DataBindings(0).FormatString = "f2"
        Me.lblVolumeFlowRateSI.DataBindings(0).FormatString = "f2"
        Me.lblExitVelocitySI.DataBindings(0).FormatString = "f2"
        Me.lblExitDiameterSI.DataBindings(0).FormatString = "f2"
        Me.lblStackHeightSI.DataBindings(0).FormatString = "f2"
        Me.lblStackHeightWindSpeedSI.DataBindings(0).FormatString = "f2"
        Me.lblReceptorHeightSI.DataBindings(0).FormatString = "f2"
        Me.lblDownwindDistanceSI.DataBindings(0).FormatString = "f2"

        ' Mono's bindings do not listen to PropertyChanged, so each change re-reads the controls
        ' bound to the changed property.
        AddHandler Me._dilutionInputMain.PropertyChanged,
            Sub(sender, e)
                ' Me.Controls holds only the form's direct children, so controls nested inside
                ' containers are not refreshed by this loop.
                For Each c As Control In Me.Controls
                    For Each b As Binding In c.DataBindings
                        ' A binding is re-read only when both its source and its field name match.
                        ' An SI label is therefore refreshed only if the object also raises
                        ' PropertyChanged under that label's own property name.
                        If b.DataSource Is sender AndAlso b.BindingMemberInfo.BindingField = e.PropertyName Then b.ReadValue()
                    Next
                Next
            End Sub
    End Sub

    ''' <summary>
    ''' Runs once per Calculate, against a new output object. The FormatString lines rely on each
    ''' label having no earlier binding, which detach_output_data_bindings guarantees by clearing
    ''' them on reset.
    ''' </summary>
    Private Sub attach_output_data_bindings()
        lblFmResult.DataBindings.Add("Text",Me._dilutionOutputMain,"Fm",True)
        lblBjResult.DataBindings.Add("Text",Me._dilutionOutputMain,"Bj",True)
        lblZoResult.DataBindings.Add("Text",Me._dilutionOutputMain,"Zo",True)
        lblZoLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"ZoLower",True)
        lblZoUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"ZoUpper",True)
        lblNLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"NLower",True)
        lblNUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"NUpper",True)
        lblUhuLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"UhuLower",True)
        lblUhuUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"UhuUpper",True)
        lblHfLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"HfLower",True)
        lblHfUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"HfUpper",True)
        lblHdResult.DataBindings.Add("Text",Me._dilutionOutputMain,"Hd",True)
        lblHxResult.DataBindings.Add("Text",Me._dilutionOutputMain,"Hx",True)
        lblHrLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"HrLower",True)
        lblHrUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"HrUpper",True)
        lblZetaLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"ZetaLower",True)
        lblZetaUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"ZetaUpper",True)
        lblIxLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"IxLower",True)
        lblIxUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"IxUpper",True)
        lblIyLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"IyLower",True)
        lblIyUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"IyUpper",True)
        lblIzLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"IzLower",True)
        lblIzUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"IzUpper",True)
        lblSoResult.DataBindings.Add("Text",Me._dilutionOutputMain,"So",True)
        lblSyLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"SyLower",True)
        lblSyUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"SyUpper",True)
        lblSzLowerResult.DataBindings.Add("Text",Me._dilutionOutputMain,"SzLower",True)
        lblSzUpperResult.DataBindings.Add("Text",Me._dilutionOutputMain,"SzUpper",True)
        ' No FormatString is set for DilutionRatio, so it is shown with default formatting.
        lblDilutionRatioResult.DataBindings.Add("Text",Me._dilutionOutputMain,"DilutionRatio",True)
        lblCmResult.DataBindings.Add("Text",Me._dilutionOutputMain,"Cm",True)


        Me.lblFmResult.DataBindings(0).FormatString = "f3"
        Me.lblBjResult.DataBindings(0).FormatString = "f3"
        Me.lblZoResult.DataBindings(0).FormatString = "f3"
        Me.lblZoLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblZoUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblNLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblNUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblUhuLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblUhuUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblHfLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblHfUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblHdResult.DataBindings(0).FormatString = "f3"
        Me.lblHxResult.DataBindings(0).FormatString = "f3"
        Me.lblHrLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblHrUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblZetaLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblZetaUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblIxLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblIxUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblIyLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblIyUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblIzLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblIzUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblSoResult.DataBindings(0).FormatString = "f3"
        Me.lblSyLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblSyUpperResult.DataBindings(0).FormatString = "f3"
        Me.lblSzLowerResult.DataBindings(0).FormatString = "f3"
        Me.lblSzUpperResult.DataBindings(0).FormatString = "f3"
        ' Cm alone uses one decimal, so 12.345 displays as 12.3.
        Me.lblCmResult.DataBindings(0).FormatString = "f1"
        End Sub

    Private Sub detach_output_data_bindings()
        ' Clearing a binding leaves the label's last displayed value, so the texts are overwritten
        ' below.
        lblFmResult.DataBindings.Clear()
        lblBjResult.DataBindings.Clear()
        lblZoResult.DataBindings.Clear()
        lblZoLowerResult.DataBindings.Clear()
        lblZoUpperResult.DataBindings.Clear()
        lblNLowerResult.DataBindings.Clear()
        lblNUpperResult.DataBindings.Clear()
        lblUhuLowerResult.DataBindings.Clear()
        lblUhuUpperResult.DataBindings.Clear()
        lblHfLowerResult.DataBindings.Clear()
        lblHfUpperResult.DataBindings.Clear()
        lblHdResult.DataBindings.Clear()
        lblHxResult.DataBindings.Clear()
        lblHrLowerResult.DataBindings.Clear()
        lblHrUpperResult.DataBindings.Clear()
        lblZetaLowerResult.DataBindings.Clear()
        lblZetaUpperResult.DataBindings.Clear()
        lblIxLowerResult.DataBindings.Clear()
        lblIxUpperResult.DataBindings.Clear()
        lblIyLowerResult.DataBindings.Clear()
        lblIyUpperResult.DataBindings.Clear()
        lblIzLowerResult.DataBindings.Clear()
        lblIzUpperResult.DataBindings.Clear()
        lblSoResult.DataBindings.Clear()
        lblSyLowerResult.DataBindings.Clear()
        lblSyUpperResult.DataBindings.Clear()
        lblSzLowerResult.DataBindings.Clear()
        lblSzUpperResult.DataBindings.Clear()
        lblDilutionRatioResult.DataBindings.Clear()
        lblCmResult.DataBindings.Clear()

        ' Each result label is set to blank spaces rather than keeping the previous result.
        lblFmResult.Text = "        "
        lblBjResult.Text = "        "
        lblZoResult.Text = "        "
        lblZoLowerResult.Text = "        "
        lblZoUpperResult.Text = "        "
        lblNLowerResult.Text = "        "
        lblNUpperResult.Text = "        "
        lblUhuLowerResult.Text = "        "
        lblUhuUpperResult.Text = "        "
        lblHfLowerResult.Text = "        "
        lblHfUpperResult.Text = "        "
        lblHdResult.Text = "        "
        lblHxResult.Text = "        "
        lblHrLowerResult.Text = "        "
        lblHrUpperResult.Text = "        "
        lblZetaLowerResult.Text = "        "
        lblZetaUpperResult.Text = "        "
        lblIxLowerResult.Text = "        "
        lblIxUpperResult.Text = "        "
        lblIyLowerResult.Text = "        "
        lblIyUpperResult.Text = "        "
        lblIzLowerResult.Text = "        "
        lblIzUpperResult.Text = "        "
        lblSoResult.Text = "        "
        lblSyLowerResult.Text = "        "
        lblSyUpperResult.Text = "        "
        lblSzLowerResult.Text = "        "
        lblSzUpperResult.Text = "        "
        lblDilutionRatioResult.Text = "        "
        lblCmResult.Text = "        "
    End Sub

    Private Sub comboSurfaceClassification_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboSurfaceClassification.SelectedIndexChanged
        ' SelectedItem is typed Object, so .Value is resolved late-bound to the DictionaryEntry's
        ' float. This handler also runs during start-up, when InitSurfaceClassificationCombo sets
        ' SelectedIndex.
        _dilutionInputMain.SurfaceClassification = comboSurfaceClassification.SelectedItem.Value
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' The results are built from the input object as it stands when Calculate is clicked.
        Me._dilutionOutputMain = New DilutionOutputs(Me._dilutionInputMain)
        Call Me.attach_output_data_bindings()
        ' Inputs are locked while results are shown, so the displayed values cannot drift from the
        ' inputs they were computed from.
        Call Me.disable_form_inputs()
        Call Me.enable_calc_mode()
    End Sub

    Private Sub btnResetCalc_Click(sender As Object, e As EventArgs) Handles btnResetCalc.Click
        ' Mirrors btnCalculate_Click in reverse. Bindings are removed before the output reference
        ' is dropped, so no label is left bound to a discarded object.
        Call Me.disable_calc_mode()
        Call Me.detach_output_data_bindings()
        Me._dilutionOutputMain = Nothing
        ' Unlocking the inputs comes last, after the old results are cleared.
        Call Me.enable_form_inputs()
    End Sub

    Private Sub disable_form_inputs()
        txtBuildingHeight.enabled = false
        txtVolumeFlowRate.enabled = false
        txtExitVelocity.enabled = false
        txtExitDiameter.enabled = false
        txtStackHeight.enabled = false
        txtStackHeightWindSpeed.enabled = false
        txtReceptorHeight.enabled = false
        txtDownwindDistance.enabled = false
        comboSurfaceClassification.enabled = false
    End Sub

    Private Sub enable_form_inputs()
        txtBuildingHeight.enabled = true
        txtVolumeFlowRate.enabled = true
        txtExitVelocity.enabled = true
        txtExitDiameter.enabled = true
        txtStackHeight.enabled = true
        txtStackHeightWindSpeed.enabled = true
        txtReceptorHeight.enabled = true
        txtDownwindDistance.enabled = true
        comboSurfaceClassification.enabled = true
    End Sub

    ''' <summary>
    ''' Only the dilution ratio, Cm and its unit label are hidden outside calculation mode. The
    ''' other result labels stay visible, showing blank spaces until a calculation runs.
    ''' </summary>
    Private Sub enable_calc_mode()
        btnCalculate.enabled = false
        btnCalculate.visible = false

        btnResetCalc.enabled = True
        btnResetCalc.visible = True

        lblDilutionRatioResult.visible = true
        lblCmResult.visible = True
        lblCmUnit.visible = True
    End Sub

    Private Sub disable_calc_mode()
        ' The exact reverse of enable_calc_mode, restoring the start-up layout.
        btnCalculate.enabled = true
        btnCalculate.visible = true

        btnResetCalc.enabled = False
        btnResetCalc.visible = false


        lblDilutionRatioResult.visible = false
        lblCmResult.visible = false
        lblCmUnit.visible = false
    End Sub
End Class
