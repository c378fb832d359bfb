<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.tbInput = New System.Windows.Forms.TextBox()
        Me.cbChoice = New System.Windows.Forms.ComboBox()
        Me.tbOutput = New System.Windows.Forms.TextBox()
        Me.btnCopyToClipboard = New System.Windows.Forms.Button()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.menuInsert = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ÁToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÁToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÍToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÍToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÓToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÓToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÑToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÑToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuInsert.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbInput
        '
        Me.tbInput.Location = New System.Drawing.Point(12, 12)
        Me.tbInput.Multiline = True
        Me.tbInput.Name = "tbInput"
        Me.tbInput.Size = New System.Drawing.Size(261, 88)
        Me.tbInput.TabIndex = 0
        '
        'cbChoice
        '
        Me.cbChoice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChoice.FormattingEnabled = True
        Me.cbChoice.Items.AddRange(New Object() {"¿?", "¡!", "-"})
        Me.cbChoice.Location = New System.Drawing.Point(46, 106)
        Me.cbChoice.Name = "cbChoice"
        Me.cbChoice.Size = New System.Drawing.Size(77, 21)
        Me.cbChoice.TabIndex = 1
        '
        'tbOutput
        '
        Me.tbOutput.Location = New System.Drawing.Point(12, 143)
        Me.tbOutput.Multiline = True
        Me.tbOutput.Name = "tbOutput"
        Me.tbOutput.ReadOnly = True
        Me.tbOutput.Size = New System.Drawing.Size(261, 88)
        Me.tbOutput.TabIndex = 2
        '
        'btnCopyToClipboard
        '
        Me.btnCopyToClipboard.Location = New System.Drawing.Point(12, 237)
        Me.btnCopyToClipboard.Name = "btnCopyToClipboard"
        Me.btnCopyToClipboard.Size = New System.Drawing.Size(261, 23)
        Me.btnCopyToClipboard.TabIndex = 3
        Me.btnCopyToClipboard.Text = "Copy to clipboard"
        Me.btnCopyToClipboard.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(198, 104)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 4
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'menuInsert
        '
        Me.menuInsert.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÁToolStripMenuItem, Me.ÁToolStripMenuItem1, Me.ÉToolStripMenuItem, Me.ÉToolStripMenuItem1, Me.ÍToolStripMenuItem, Me.ÍToolStripMenuItem1, Me.ÓToolStripMenuItem, Me.ÓToolStripMenuItem1, Me.ÚToolStripMenuItem, Me.ÚToolStripMenuItem1, Me.ÜToolStripMenuItem, Me.ÜToolStripMenuItem1, Me.ÑToolStripMenuItem, Me.ÑToolStripMenuItem1})
        Me.menuInsert.Name = "menuInsert"
        Me.menuInsert.Size = New System.Drawing.Size(84, 312)
        '
        'ÁToolStripMenuItem
        '
        Me.ÁToolStripMenuItem.Name = "ÁToolStripMenuItem"
        Me.ÁToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.ÁToolStripMenuItem.Text = "á"
        '
        'ÁToolStripMenuItem1
        '
        Me.ÁToolStripMenuItem1.Name = "ÁToolStripMenuItem1"
        Me.ÁToolStripMenuItem1.Size = New System.Drawing.Size(83, 22)
        Me.ÁToolStripMenuItem1.Text = "Á"
        '
        'ÉToolStripMenuItem
        '
        Me.ÉToolStripMenuItem.Name = "ÉToolStripMenuItem"
        Me.ÉToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.ÉToolStripMenuItem.Text = "é"
        '
        'ÉToolStripMenuItem1
        '
        Me.ÉToolStripMenuItem1.Name = "ÉToolStripMenuItem1"
        Me.ÉToolStripMenuItem1.Size = New System.Drawing.Size(83, 22)
        Me.ÉToolStripMenuItem1.Text = "É"
        '
        'ÍToolStripMenuItem
        '
        Me.ÍToolStripMenuItem.Name = "ÍToolStripMenuItem"
        Me.ÍToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.ÍToolStripMenuItem.Text = "í"
        '
        'ÍToolStripMenuItem1
        '
        Me.ÍToolStripMenuItem1.Name = "ÍToolStripMenuItem1"
        Me.ÍToolStripMenuItem1.Size = New System.Drawing.Size(83, 22)
        Me.ÍToolStripMenuItem1.Text = "Í"
        '
        'ÓToolStripMenuItem
        '
        Me.ÓToolStripMenuItem.Name = "ÓToolStripMenuItem"
        Me.ÓToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.ÓToolStripMenuItem.Text = "ó"
        '
        'ÓToolStripMenuItem1
        '
        Me.ÓToolStripMenuItem1.Name = "ÓToolStripMenuItem1"
        Me.ÓToolStripMenuItem1.Size = New System.Drawing.Size(83, 22)
        Me.ÓToolStripMenuItem1.Text = "Ó"
        '
        'ÚToolStripMenuItem
        '
        Me.ÚToolStripMenuItem.Name = "ÚToolStripMenuItem"
        Me.ÚToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.ÚToolStripMenuItem.Text = "ú"
        '
        'ÚToolStripMenuItem1
        '
        Me.ÚToolStripMenuItem1.Name = "ÚToolStripMenuItem1"
        Me.ÚToolStripMenuItem1.Size = New System.Drawing.Size(83, 22)
        Me.ÚToolStripMenuItem1.Text = "Ú"
        '
        'ÜToolStripMenuItem
        '
        Me.ÜToolStripMenuItem.Name = "ÜToolStripMenuItem"
        Me.ÜToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.ÜToolStripMenuItem.Text = "ü"
        '
        'ÜToolStripMenuItem1
        '
        Me.ÜToolStripMenuItem1.Name = "ÜToolStripMenuItem1"
        Me.ÜToolStripMenuItem1.Size = New System.Drawing.Size(83, 22)
        Me.ÜToolStripMenuItem1.Text = "Ü"
        '
        'ÑToolStripMenuItem
        '
        Me.ÑToolStripMenuItem.Name = "ÑToolStripMenuItem"
        Me.ÑToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.ÑToolStripMenuItem.Text = "ñ"
        '
        'ÑToolStripMenuItem1
        '
        Me.ÑToolStripMenuItem1.Name = "ÑToolStripMenuItem1"
        Me.ÑToolStripMenuItem1.Size = New System.Drawing.Size(83, 22)
        Me.ÑToolStripMenuItem1.Text = "Ñ"
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(285, 273)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.btnCopyToClipboard)
        Me.Controls.Add(Me.tbOutput)
        Me.Controls.Add(Me.cbChoice)
        Me.Controls.Add(Me.tbInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preguntista"
        Me.menuInsert.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tbInput As TextBox
    Friend WithEvents cbChoice As ComboBox
    Friend WithEvents tbOutput As TextBox
    Friend WithEvents btnCopyToClipboard As Button
    Friend WithEvents btnInsert As Button
    Friend WithEvents menuInsert As ContextMenuStrip
    Friend WithEvents ÁToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÁToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÉToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÉToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÍToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÍToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÓToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÓToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÚToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÚToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÜToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÜToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÑToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÑToolStripMenuItem1 As ToolStripMenuItem
End Class
