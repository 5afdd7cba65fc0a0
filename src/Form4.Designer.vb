<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.PrintPreviewD = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDoc = New System.Drawing.Printing.PrintDocument()
        Me.PrintD = New System.Windows.Forms.PrintDialog()
        Me.SuspendLayout()
        '
        'PrintPreviewD
        '
        Me.PrintPreviewD.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewD.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewD.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewD.Enabled = True
        Me.PrintPreviewD.Icon = CType(resources.GetObject("PrintPreviewD.Icon"), System.Drawing.Icon)
        Me.PrintPreviewD.Name = "PrintPreviewD"
        Me.PrintPreviewD.Visible = False
        '
        'PrintDoc
        '
        '
        'PrintD
        '
        Me.PrintD.UseEXDialog = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Name = "Form4"
        Me.Text = "Form4"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintPreviewD As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintD As System.Windows.Forms.PrintDialog
End Class
