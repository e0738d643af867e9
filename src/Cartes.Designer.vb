<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cartes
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
        Me.Label_lieu = New System.Windows.Forms.Label()
        Me.lieu = New System.Windows.Forms.TextBox()
        Me.Rechercher = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'Label_lieu
        '
        Me.Label_lieu.AutoSize = True
        Me.Label_lieu.Location = New System.Drawing.Point(12, 15)
        Me.Label_lieu.Name = "Label_lieu"
        Me.Label_lieu.Size = New System.Drawing.Size(110, 13)
        Me.Label_lieu.TabIndex = 0
        Me.Label_lieu.Text = "Ville, adresse ou lieu :"
        '
        'lieu
        '
        Me.lieu.Location = New System.Drawing.Point(128, 12)
        Me.lieu.Name = "lieu"
        Me.lieu.Size = New System.Drawing.Size(400, 20)
        Me.lieu.TabIndex = 1
        '
        'Rechercher
        '
        Me.Rechercher.Location = New System.Drawing.Point(534, 10)
        Me.Rechercher.Name = "Rechercher"
        Me.Rechercher.Size = New System.Drawing.Size(90, 23)
        Me.Rechercher.TabIndex = 2
        Me.Rechercher.Text = "Rechercher"
        Me.Rechercher.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 42)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(900, 558)
        Me.WebBrowser1.TabIndex = 3
        '
        'Cartes
        '
        Me.AcceptButton = Me.Rechercher
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Rechercher)
        Me.Controls.Add(Me.lieu)
        Me.Controls.Add(Me.Label_lieu)
        Me.Name = "Cartes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX Maps"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_lieu As System.Windows.Forms.Label
    Friend WithEvents lieu As System.Windows.Forms.TextBox
    Friend WithEvents Rechercher As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
End Class
