' Toggles bold on the text selected in the rich text box R1 when Button1 is clicked, and colours
' the button green after bold is applied. Main starts the form, and the load handler passes R1's
' text back in through its Rtf property.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms


''' <summary>
''' Summary description for Form1.
''' </summary>
Public Class Form1
Inherits System.Windows.Forms.Form

    Public Shared Overloads Sub Main()
        Application.Run(New Form1())
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Under Mono a mouse selection can report the font of the run before it until it is selected again.
        Me.R1.Select(Me.R1.SelectionStart, Me.R1.SelectionLength)
        ' SelectionFont is Nothing when the selection mixes fonts, so nothing is toggled and only
        ' focus is restored.
        If Me.R1.SelectionFont Is Nothing Then
            Me.R1.Focus()
            Return
        End If
        If (Me.R1.SelectionFont.Bold = True) Then
            ' Clears only the Bold bit and keeps the other style flags, so Bold|Italic becomes
            ' Italic.
            Me.R1.SelectionFont = New Font(Me.R1.SelectionFont, (Me.R1.SelectionFont.Style And Not (Me.R1.SelectionFont.Style And FontStyle.Bold)))
            Me.Button1.BackColor = Me.BackColor
        Else
            Me.R1.SelectionFont = New Font(Me.R1.SelectionFont, Me.R1.SelectionFont.Style Or FontStyle.Bold)
            Me.Button1.BackColor = Color.Green
        End If
        ' Returns focus to R1 so the selection stays active after the button click.
        Me.R1.Focus()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.R1.Rtf = Me.R1.Text
    End Sub
End Class
