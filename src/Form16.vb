' A small web browser window built on the Web1 control. A timer polls the control to keep the
' status text, window title and Back, Forward and Stop buttons in step with it. The toolbar
' buttons call the control's navigation methods directly. On load, it reads the saved style and
' skin settings under the key taken from Form1.Label1.Text and copies colours from lines of
' Form1.RTF4.
Imports System.Drawing.Bitmap
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color
Public Class Form16
    ''' <summary>
    ''' Polls the control's state on each tick, so the UI can lag up to one timer interval behind
    ''' navigation. The title is rebuilt from the current document title every time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Web1.IsBusy = True Then
            Status1.Text = "Načítání..."
        Else
            Status1.Text = "Připraven"
        End If
        Me.Text = "Písmenka 2007 Prohlížeč - " & Web1.DocumentTitle
        If Web1.CanGoBack = True Then
            ToolStripButton1.Enabled = True
        Else
            ToolStripButton1.Enabled = False
        End If
        If Web1.CanGoForward = True Then
            ToolStripButton2.Enabled = True
        Else
            ToolStripButton2.Enabled = False
        End If
        ' Stop is only enabled while a page is loading, since that is the only time it has any
        ' effect.
        If Web1.IsBusy = True Then
            ToolStripButton3.Enabled = True
        Else
            ToolStripButton3.Enabled = False
        End If
    End Sub
    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Web1.GoHome()
    End Sub
    Private Sub Web1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web1.DocumentCompleted

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Web1.GoBack()
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Web1.GoForward()
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Web1.Stop()
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Web1.Refresh()
    End Sub

    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A stored "ano" selects the system toolbar look. Any other value, or no stored setting,
        ' falls back to "ne" and the manager renderer.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "styl", "ne") = "ano" Then
            ToolStrip1.RenderMode = ToolStripRenderMode.System
        Else
            ToolStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
        End If
        Web1.IsWebBrowserContextMenuEnabled = False
        Web1.Select()
        ' From here on, a line that throws is skipped and the next one runs. For example, if RTF4
        ' has fewer than nine lines, the colour lines that fail are passed over without stopping
        ' the form load.
        On Error Resume Next
        ' Only the default predefined skin keeps the designer colours. Because And is not
        ' short-circuit, both settings are always read.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob", "preddef") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef", "Klasický (výchozí)") = "Klasický (výchozí)" Then
        Else
            Me.BackColor = Color.FromName(Form1.RTF4.Lines(8))
            ToolStrip1.BackColor = Color.FromName(Form1.RTF4.Lines(8))
            StatusStrip1.BackColor = Color.FromName(Form1.RTF4.Lines(8))
            StatusStrip1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            ToolStripTextBox1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            ToolStripTextBox1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' The text is passed as typed, with no check, so an empty or malformed address goes
        ' straight to the control.
        Web1.Navigate(ToolStripTextBox1.Text)
    End Sub

    Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Web1.Navigate("http://www.product-site.example")
        ToolStripTextBox1.Text = "www.product-site.example"
    End Sub
End Class
