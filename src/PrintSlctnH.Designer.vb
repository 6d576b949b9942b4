<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintSlctnH
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.PalmMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Palm_Master.DataSet1
        Me.HeaderInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnClose = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.PalmMasterTableAdapter = New Palm_Master.DataSet1TableAdapters.PalmMasterTableAdapter
        Me.HeaderInfoTableAdapter = New Palm_Master.DataSet1TableAdapters.HeaderInfoTableAdapter
        CType(Me.PalmMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PalmMasterBindingSource
        '
        Me.PalmMasterBindingSource.DataMember = "PalmMaster"
        Me.PalmMasterBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HeaderInfoBindingSource
        '
        Me.HeaderInfoBindingSource.DataMember = "HeaderInfo"
        Me.HeaderInfoBindingSource.DataSource = Me.DataSet1
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Bisque
        Me.BtnClose.Location = New System.Drawing.Point(694, -1)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(16, 23)
        Me.BtnClose.TabIndex = 58
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1_PalmMaster"
        ReportDataSource1.Value = Me.PalmMasterBindingSource
        ReportDataSource2.Name = "DataSet1_HeaderInfo"
        ReportDataSource2.Value = Me.HeaderInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Palm_Master.Print_.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 6)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(676, 499)
        Me.ReportViewer1.TabIndex = 59
        '
        'PalmMasterTableAdapter
        '
        Me.PalmMasterTableAdapter.ClearBeforeFill = True
        '
        'HeaderInfoTableAdapter
        '
        Me.HeaderInfoTableAdapter.ClearBeforeFill = True
        '
        'PrintSlctnH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(710, 512)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.BtnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "PrintSlctnH"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Life Lines"
        CType(Me.PalmMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PalmMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As Palm_Master.DataSet1
    Friend WithEvents PalmMasterTableAdapter As Palm_Master.DataSet1TableAdapters.PalmMasterTableAdapter
    Friend WithEvents HeaderInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeaderInfoTableAdapter As Palm_Master.DataSet1TableAdapters.HeaderInfoTableAdapter
End Class
