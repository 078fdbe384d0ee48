<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.TopPannel = New System.Windows.Forms.PictureBox()
        Me.Stopping = New System.Windows.Forms.Button()
        CType(Me.TopPannel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TopPannel
        '
        Me.TopPannel.BackColor = System.Drawing.Color.Transparent
        Me.TopPannel.Location = New System.Drawing.Point(0, 0)
        Me.TopPannel.Name = "TopPannel"
        Me.TopPannel.Size = New System.Drawing.Size(400, 200)
        Me.TopPannel.TabIndex = 0
        Me.TopPannel.TabStop = False
        '
        'Stopping
        '
        Me.Stopping.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Stopping.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Stopping.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Stopping.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stopping.ForeColor = System.Drawing.Color.Red
        Me.Stopping.Location = New System.Drawing.Point(169, 170)
        Me.Stopping.Name = "Stopping"
        Me.Stopping.Size = New System.Drawing.Size(62, 25)
        Me.Stopping.TabIndex = 3
        Me.Stopping.Text = "OK"
        Me.Stopping.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.Stopping)
        Me.Controls.Add(Me.TopPannel)
        Me.ForeColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "Help"
        CType(Me.TopPannel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TopPannel As PictureBox
    Friend WithEvents Stopping As Button
End Class
