<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InputNumero = New System.Windows.Forms.TextBox()
        Me.Consultar = New System.Windows.Forms.Button()
        Me.LabelResultado = New System.Windows.Forms.Label()
        Me.ResultadoTexto = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InputRomano = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextoRico = New System.Windows.Forms.RichTextBox()
        Me.Listado = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Text = "Números romanos"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(308, 12)
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Text = "Número:"
        '
        'InputNumero
        '
        Me.InputNumero.Location = New System.Drawing.Point(118, 41)
        '
        'Consultar
        '
        Me.Consultar.Location = New System.Drawing.Point(224, 40)
        Me.Consultar.Text = "Consultar"
        '
        'LabelResultado
        '
        Me.LabelResultado.Location = New System.Drawing.Point(12, 76)
        Me.LabelResultado.Text = "Resultado:"
        '
        'ResultadoTexto
        '
        Me.ResultadoTexto.Location = New System.Drawing.Point(118, 73)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 108)
        Me.Label3.Text = "Romano:"
        '
        'InputRomano
        '
        Me.InputRomano.Location = New System.Drawing.Point(118, 105)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 140)
        Me.Label4.Text = "Notas:"
        '
        'TextoRico
        '
        Me.TextoRico.Location = New System.Drawing.Point(118, 137)
        '
        'Listado
        '
        Me.Listado.Location = New System.Drawing.Point(224, 137)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(420, 245)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.InputNumero)
        Me.Controls.Add(Me.Consultar)
        Me.Controls.Add(Me.LabelResultado)
        Me.Controls.Add(Me.ResultadoTexto)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.InputRomano)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextoRico)
        Me.Controls.Add(Me.Listado)
        Me.Text = "Números romanos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents InputNumero As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ResultadoTexto As TextBox
    Friend WithEvents LabelResultado As Label
    Friend WithEvents TextoRico As RichTextBox
    Friend WithEvents Listado As ListBox
    Friend WithEvents Label3 As Label
    Friend WithEvents InputRomano As TextBox
    Friend WithEvents Consultar As Button
End Class
