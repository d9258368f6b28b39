<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListPopulationSettings1 As MicroFour.StrataFrame.UI.ListPopulationSettings = New MicroFour.StrataFrame.UI.ListPopulationSettings
        Me.Button1 = New MicroFour.StrataFrame.UI.Windows.Forms.Button
        Me.UiComboBox1 = New MicroFour.StrataFrame.UI.Windows.Forms.JanusControls.UIComboBox
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(208, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.ParentContainer = Me
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "E&xit"
        '
        'UiComboBox1
        '
        Me.UiComboBox1.BusinessObjectEvaluated = True
        Me.UiComboBox1.Location = New System.Drawing.Point(12, 12)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.ParentContainer = Me
        ListPopulationSettings1.BusinessObjectType = "SampleCOMBO.CustomersBO"
        ListPopulationSettings1.DisplayFieldNames.AddRange(New String() {"cust_LastName"})
        ListPopulationSettings1.DropDownFormatString = "{0}"
        ListPopulationSettings1.FormatString = "{0}"
        ListPopulationSettings1.MethodToExecute = "FillAllRecords;"
        ListPopulationSettings1.ValueMember = "cust_pk"
        Me.UiComboBox1.PopulationDataSourceSettings = ListPopulationSettings1
        Me.UiComboBox1.PopulationType = MicroFour.StrataFrame.UI.ListPopulationType.DropDown
        Me.UiComboBox1.Size = New System.Drawing.Size(190, 20)
        Me.UiComboBox1.TabIndex = 3
        Me.UiComboBox1.Text = "UiComboBox1"
        '
        'Form1
        '
        Me.AutoDeleteMessage = "Si è sicuri di voler cancellare il record corrente?"
        Me.AutoDeleteTitle = "Cancellare il record?"
        Me.AutoSaveChangesMessage = "Si desidera salvare le modifiche?"
        Me.AutoSaveChangesTitle = "Salvare le modifiche?"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BrokenRulesAlertText = "Ci sono {0} problemi che devono essere corretti."
        Me.BrokenRulesAlertTextAdditionalRows = "Ci sono {0} problemi che devono essere corretti nel record corrente ed altri {1" & _
            "} problemi negli altri record."
        Me.BrokenRulesAlertTitle = "Sono presenti alcuni poblemi"
        Me.ClientSize = New System.Drawing.Size(293, 50)
        Me.Controls.Add(Me.UiComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.ErrorProviderRequiredFieldDesc = "Questo è un campo richiesto."
        Me.Name = "Form1"
        Me.Text = "UICombo Test"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As MicroFour.StrataFrame.UI.Windows.Forms.Button
    Friend WithEvents UiComboBox1 As MicroFour.StrataFrame.UI.Windows.Forms.JanusControls.UIComboBox

End Class
