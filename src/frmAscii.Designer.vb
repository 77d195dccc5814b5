<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAscii
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAscii))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnBeenden = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnInsertASCIICode = New System.Windows.Forms.ToolStripButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lstListe = New System.Windows.Forms.ListBox()
        Me.txtZeichen = New System.Windows.Forms.TextBox()
        Me.btnConv = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBeenden, Me.ToolStripSeparator1, Me.btnInsertASCIICode})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(663, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnBeenden
        '
        Me.btnBeenden.Image = CType(resources.GetObject("btnBeenden.Image"), System.Drawing.Image)
        Me.btnBeenden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBeenden.Name = "btnBeenden"
        Me.btnBeenden.Size = New System.Drawing.Size(72, 22)
        Me.btnBeenden.Text = "Schließen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnInsertASCIICode
        '
        Me.btnInsertASCIICode.Enabled = False
        Me.btnInsertASCIICode.Image = CType(resources.GetObject("btnInsertASCIICode.Image"), System.Drawing.Image)
        Me.btnInsertASCIICode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnInsertASCIICode.Name = "btnInsertASCIICode"
        Me.btnInsertASCIICode.Size = New System.Drawing.Size(163, 22)
        Me.btnInsertASCIICode.Text = "    Unicode-Zeichen einfügen"
        Me.btnInsertASCIICode.ToolTipText = "Unicode-Zeichen einfügen"
        '
        'ListView1
        '
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.Location = New System.Drawing.Point(0, 52)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(355, 441)
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(46, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "List der ASCII-Zeichen"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(431, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Übersetzen in ASCII"
        '
        'lstListe
        '
        Me.lstListe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstListe.FormattingEnabled = True
        Me.lstListe.ItemHeight = 15
        Me.lstListe.Location = New System.Drawing.Point(392, 84)
        Me.lstListe.Name = "lstListe"
        Me.lstListe.Size = New System.Drawing.Size(122, 409)
        Me.lstListe.TabIndex = 5
        '
        'txtZeichen
        '
        Me.txtZeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZeichen.Location = New System.Drawing.Point(392, 57)
        Me.txtZeichen.Name = "txtZeichen"
        Me.txtZeichen.Size = New System.Drawing.Size(250, 21)
        Me.txtZeichen.TabIndex = 6
        Me.txtZeichen.Text = "Text1 zu ASCII"
        '
        'btnConv
        '
        Me.btnConv.Location = New System.Drawing.Point(543, 87)
        Me.btnConv.Name = "btnConv"
        Me.btnConv.Size = New System.Drawing.Size(98, 85)
        Me.btnConv.TabIndex = 7
        Me.btnConv.Text = "Zeig ASCII"
        Me.btnConv.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(543, 193)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(98, 85)
        Me.btnClear.TabIndex = 8
        Me.btnClear.Text = "Alles löschen"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblCount.Location = New System.Drawing.Point(582, 32)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(16, 16)
        Me.lblCount.TabIndex = 9
        Me.lblCount.Text = "0"
        '
        'frmAscii
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 499)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnConv)
        Me.Controls.Add(Me.txtZeichen)
        Me.Controls.Add(Me.lstListe)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmAscii"
        Me.Text = "#"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents btnBeenden As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents btnInsertASCIICode As ToolStripButton
    Friend WithEvents ListView1 As ListView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lstListe As ListBox
    Friend WithEvents txtZeichen As TextBox
    Friend WithEvents btnConv As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents lblCount As Label
End Class
