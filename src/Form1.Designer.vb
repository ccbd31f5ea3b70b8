Partial Class Form1

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents R1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.R1 = New System.Windows.Forms.RichTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'R1
        '
        Me.R1.HideSelection = False
        Me.R1.Location = New System.Drawing.Point(8, 80)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(560, 232)
        Me.R1.TabIndex = 0
        Me.R1.Text = "{\rtf1\fbidis\ansi\ansicpg1252\deff0{\fonttbl{\f0\fswiss\fprq2\fcharset0 Tahoma;}" & _
          "{\f1\fnil\fcharset0 arial;}{\f2\froman\fcharset0 Times New Roman;}{\f3\fnil\fchar" & _
          "set0 Courier New;}}" & Microsoft.VisualBasic.ChrW(10) & "{\colortbl ;\red255\green0\blue0;\red0\green0" & _
          "\blue128;\red128\green0\blue128;\red0\green0\blue255;}" & Microsoft.VisualBasic.ChrW(10) & "{\*\generator Msftedit 5.41.15" & _
          ".1503;}\viewkind4\uc1\pard\ltrpar\sb100\sa100\cf1\lang1033\ul\b\f0\fs40 my movie" & _
          "s\par" & Microsoft.VisualBasic.ChrW(10) & "\cf0\ulnone\f1\fs20 Writing an artistic review of these three original\b0\li" & _
          "ne  Star Wars \cf2\b movies \cf0\b0 is almost completely worthless.\line  \ul\i Ant" & _
          "yone who has been to a movie theatre in the last thirty\ulnone\i0\line  years kno" & _
          "ws what Star Wars is and what it represents both to the\line  cinematic \cf3\ul\b" & _
          "\i\f0\fs24 community \cf0\ulnone\b0\i0\f1\fs20 at large and pop culture society a" & _
          "s we know it.\line  Star Wars wasn't just a gigantic blockbuster - \cf4 it chang" & _
          "ed the way \cf2\ul\b\i\fs24 movies \cf4\ulnone\i0\fs20 were\cf0\b0  \f2\fs24\par" & Microsoft.VisualBasic.ChrW(10) & _
          "\pard\ltrpar\f3\fs20\par" & Microsoft.VisualBasic.ChrW(10) & "http://www.walla.co.il\par" & Microsoft.VisualBasic.ChrW(10) & _
          "\par" & Microsoft.VisualBasic.ChrW(10) & "}" & Microsoft.VisualBasic.ChrW(10)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(224, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Make Bold"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 325)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.R1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
