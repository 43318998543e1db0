<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbxTables = New System.Windows.Forms.ComboBox()
        Me.grdTable = New System.Windows.Forms.DataGridView()
        Me.CoinTracerDataSet = New CoinTracer.CoinTracerDataSet()
        CType(Me.grdTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoinTracerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbxTables
        '
        Me.cbxTables.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbxTables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxTables.Name = "cbxTables"
        Me.cbxTables.TabIndex = 0
        '
        'grdTable
        '
        Me.grdTable.AllowUserToAddRows = False
        Me.grdTable.AllowUserToDeleteRows = False
        Me.grdTable.DataSource = Me.CoinTracerDataSet
        Me.grdTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdTable.Name = "grdTable"
        Me.grdTable.ReadOnly = True
        Me.grdTable.TabIndex = 1
        '
        'CoinTracerDataSet
        '
        Me.CoinTracerDataSet.DataSetName = "CoinTracerDataSet"
        Me.CoinTracerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.grdTable)
        Me.Controls.Add(Me.cbxTables)
        Me.Name = "frmMain"
        Me.Text = "CoinTracer"
        CType(Me.grdTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoinTracerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cbxTables As System.Windows.Forms.ComboBox
    Friend WithEvents grdTable As System.Windows.Forms.DataGridView
    Friend WithEvents CoinTracerDataSet As CoinTracer.CoinTracerDataSet
End Class
