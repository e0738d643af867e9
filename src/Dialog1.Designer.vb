<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label_ouverture = New System.Windows.Forms.Label()
        Me.lien_ouverture_prog = New System.Windows.Forms.Label()
        Me.Label_message = New System.Windows.Forms.Label()
        Me.message = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 274)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Envoyer"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'Label_ouverture
        '
        Me.Label_ouverture.AutoSize = True
        Me.Label_ouverture.Location = New System.Drawing.Point(12, 12)
        Me.Label_ouverture.Name = "Label_ouverture"
        Me.Label_ouverture.Size = New System.Drawing.Size(70, 13)
        Me.Label_ouverture.TabIndex = 2
        Me.Label_ouverture.Text = "Ouvert depuis :"
        '
        'lien_ouverture_prog
        '
        Me.lien_ouverture_prog.AutoSize = True
        Me.lien_ouverture_prog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lien_ouverture_prog.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lien_ouverture_prog.Location = New System.Drawing.Point(100, 12)
        Me.lien_ouverture_prog.Name = "lien_ouverture_prog"
        Me.lien_ouverture_prog.Size = New System.Drawing.Size(0, 13)
        Me.lien_ouverture_prog.TabIndex = 3
        '
        'Label_message
        '
        Me.Label_message.AutoSize = True
        Me.Label_message.Location = New System.Drawing.Point(12, 38)
        Me.Label_message.Name = "Label_message"
        Me.Label_message.Size = New System.Drawing.Size(200, 13)
        Me.Label_message.TabIndex = 4
        Me.Label_message.Text = "Votre message à l'équipe ZENRETIX :"
        '
        'message
        '
        Me.message.Location = New System.Drawing.Point(15, 56)
        Me.message.Multiline = True
        Me.message.Name = "message"
        Me.message.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.message.Size = New System.Drawing.Size(408, 210)
        Me.message.TabIndex = 5
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 315)
        Me.Controls.Add(Me.message)
        Me.Controls.Add(Me.Label_message)
        Me.Controls.Add(Me.lien_ouverture_prog)
        Me.Controls.Add(Me.Label_ouverture)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Envoyer un message à l'équipe ZENRETIX"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label_ouverture As System.Windows.Forms.Label
    Friend WithEvents lien_ouverture_prog As System.Windows.Forms.Label
    Friend WithEvents Label_message As System.Windows.Forms.Label
    Friend WithEvents message As System.Windows.Forms.TextBox
End Class
