<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InputPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.EndDateLabel = New System.Windows.Forms.Label()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.AsOfDateLabel = New System.Windows.Forms.Label()
        Me.AsOfDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SalesmanPINLabel = New System.Windows.Forms.Label()
        Me.SalesmanPINTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNoLabel = New System.Windows.Forms.Label()
        Me.CustomerNoTextBox = New System.Windows.Forms.TextBox()
        Me.SKULabel = New System.Windows.Forms.Label()
        Me.SKUTextBox = New System.Windows.Forms.TextBox()
        Me.WorkOrderLabel = New System.Windows.Forms.Label()
        Me.WorkOrderUpDown = New System.Windows.Forms.NumericUpDown()
        Me.YearLabel = New System.Windows.Forms.Label()
        Me.YearUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RunButton = New System.Windows.Forms.Button()
        Me.QueryList = New System.Windows.Forms.ListBox()
        Me.ResultGrid = New System.Windows.Forms.DataGridView()
        Me.ReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.InputPanel.SuspendLayout()
        CType(Me.WorkOrderUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YearUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.Controls.Add(Me.StartDateLabel)
        Me.InputPanel.Controls.Add(Me.StartDatePicker)
        Me.InputPanel.Controls.Add(Me.EndDateLabel)
        Me.InputPanel.Controls.Add(Me.EndDatePicker)
        Me.InputPanel.Controls.Add(Me.AsOfDateLabel)
        Me.InputPanel.Controls.Add(Me.AsOfDatePicker)
        Me.InputPanel.Controls.Add(Me.SalesmanPINLabel)
        Me.InputPanel.Controls.Add(Me.SalesmanPINTextBox)
        Me.InputPanel.Controls.Add(Me.CustomerNoLabel)
        Me.InputPanel.Controls.Add(Me.CustomerNoTextBox)
        Me.InputPanel.Controls.Add(Me.SKULabel)
        Me.InputPanel.Controls.Add(Me.SKUTextBox)
        Me.InputPanel.Controls.Add(Me.WorkOrderLabel)
        Me.InputPanel.Controls.Add(Me.WorkOrderUpDown)
        Me.InputPanel.Controls.Add(Me.YearLabel)
        Me.InputPanel.Controls.Add(Me.YearUpDown)
        Me.InputPanel.Controls.Add(Me.RunButton)
        Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.InputPanel.Name = "InputPanel"
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Name = "StartDateLabel"
        Me.StartDateLabel.Text = "Start date"
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(110, 20)
        '
        'EndDateLabel
        '
        Me.EndDateLabel.AutoSize = True
        Me.EndDateLabel.Name = "EndDateLabel"
        Me.EndDateLabel.Text = "End date"
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EndDatePicker.Name = "EndDatePicker"
        Me.EndDatePicker.Size = New System.Drawing.Size(110, 20)
        '
        'AsOfDateLabel
        '
        Me.AsOfDateLabel.AutoSize = True
        Me.AsOfDateLabel.Name = "AsOfDateLabel"
        Me.AsOfDateLabel.Text = "As of date"
        '
        'AsOfDatePicker
        '
        Me.AsOfDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.AsOfDatePicker.Name = "AsOfDatePicker"
        Me.AsOfDatePicker.Size = New System.Drawing.Size(110, 20)
        '
        'SalesmanPINLabel
        '
        Me.SalesmanPINLabel.AutoSize = True
        Me.SalesmanPINLabel.Name = "SalesmanPINLabel"
        Me.SalesmanPINLabel.Text = "Salesman PIN"
        '
        'SalesmanPINTextBox
        '
        Me.SalesmanPINTextBox.Name = "SalesmanPINTextBox"
        Me.SalesmanPINTextBox.Size = New System.Drawing.Size(70, 20)
        '
        'CustomerNoLabel
        '
        Me.CustomerNoLabel.AutoSize = True
        Me.CustomerNoLabel.Name = "CustomerNoLabel"
        Me.CustomerNoLabel.Text = "Customer number"
        '
        'CustomerNoTextBox
        '
        Me.CustomerNoTextBox.Name = "CustomerNoTextBox"
        Me.CustomerNoTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SKULabel
        '
        Me.SKULabel.AutoSize = True
        Me.SKULabel.Name = "SKULabel"
        Me.SKULabel.Text = "SKU"
        '
        'SKUTextBox
        '
        Me.SKUTextBox.Name = "SKUTextBox"
        Me.SKUTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'WorkOrderLabel
        '
        Me.WorkOrderLabel.AutoSize = True
        Me.WorkOrderLabel.Name = "WorkOrderLabel"
        Me.WorkOrderLabel.Text = "Work order"
        '
        'WorkOrderUpDown
        '
        Me.WorkOrderUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.WorkOrderUpDown.Name = "WorkOrderUpDown"
        Me.WorkOrderUpDown.Size = New System.Drawing.Size(90, 20)
        '
        'YearLabel
        '
        Me.YearLabel.AutoSize = True
        Me.YearLabel.Name = "YearLabel"
        Me.YearLabel.Text = "Year"
        '
        'YearUpDown
        '
        Me.YearUpDown.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.YearUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.YearUpDown.Name = "YearUpDown"
        Me.YearUpDown.Size = New System.Drawing.Size(60, 20)
        Me.YearUpDown.Value = New Decimal(New Integer() {2026, 0, 0, 0})
        '
        'RunButton
        '
        Me.RunButton.Name = "RunButton"
        Me.RunButton.Text = "Run"
        '
        'QueryList
        '
        Me.QueryList.Dock = System.Windows.Forms.DockStyle.Left
        Me.QueryList.Name = "QueryList"
        Me.QueryList.Size = New System.Drawing.Size(340, 400)
        '
        'ResultGrid
        '
        Me.ResultGrid.AllowUserToAddRows = False
        Me.ResultGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultGrid.Name = "ResultGrid"
        Me.ResultGrid.ReadOnly = True
        '
        'ReportViewer
        '
        Me.ReportViewer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ReportViewer.Name = "ReportViewer"
        Me.ReportViewer.Size = New System.Drawing.Size(760, 250)
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.ResultGrid)
        Me.Controls.Add(Me.ReportViewer)
        Me.Controls.Add(Me.QueryList)
        Me.Controls.Add(Me.InputPanel)
        Me.Name = "MainForm"
        Me.Text = "EvveTro"
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        CType(Me.WorkOrderUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YearUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents InputPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDateLabel As System.Windows.Forms.Label
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AsOfDateLabel As System.Windows.Forms.Label
    Friend WithEvents AsOfDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SalesmanPINLabel As System.Windows.Forms.Label
    Friend WithEvents SalesmanPINTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNoLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SKULabel As System.Windows.Forms.Label
    Friend WithEvents SKUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WorkOrderLabel As System.Windows.Forms.Label
    Friend WithEvents WorkOrderUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearLabel As System.Windows.Forms.Label
    Friend WithEvents YearUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents QueryList As System.Windows.Forms.ListBox
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
