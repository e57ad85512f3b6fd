''' <summary>
''' Shows a modal notice with the given text and arranges its buttons for either an expired state or
''' a still-usable state. In the expired state only Buy and Exit are offered, and the program ends
''' whenever the dialog is hidden. Otherwise Later is offered, and it returns control to the caller.
''' </summary>
Public Class frmExpired

    ''' <summary>
    ''' Set by ShowText before the dialog opens, and read by the VisibleChanged handler to decide
    ''' whether hiding the form ends the program.
    ''' </summary>
    Private Exp As Boolean

    Public Sub ShowText(ByVal text As String, ByVal Expired As Boolean)

        lblText.Text = text
        ' Both layouts place two buttons at y 312, with one slot at x 77 and one at x 200; Buy
        ' takes the right slot when expired and the left slot otherwise.
        If Expired Then
            Exp = True
            btnBuy2.Top = 312
            btnBuy2.Left = 200
            btnExit.Top = 312
            btnExit.Left = 77
            btnLater.Visible = False
            btnExit.Visible = True
        Else
            Exp = False
            btnLater.Top = 312
            btnLater.Left = 200
            btnBuy2.Top = 312
            btnBuy2.Left = 77
            btnLater.Visible = True
            btnExit.Visible = False
        End If
        Beep()
        ' Blocks until the form is hidden, so ShowText returns only after Later, or ends the
        ' program when expired.
        ShowDialog()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End 'End the program

    End Sub

    Private Sub btnLater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLater.Click

        ' Hiding ends the modal ShowDialog call in ShowText.
        Hide()

    End Sub

    Private Sub btnBuy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy2.Click

        System.Diagnostics.Process.Start("https://www.plimus.com/jsp/buynow.jsp?contractId=CONTRACT_ID")

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        System.Diagnostics.Process.Start("www.vendor-site.example")

    End Sub

    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click

        System.Diagnostics.Process.Start("https://www.plimus.com/jsp/buynow.jsp?contractId=CONTRACT_ID")

    End Sub

    Private Sub frmExpired_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged

        ' Any hide while Exp is True, not just the Exit button, terminates the whole program.
        If Not Visible And Exp Then End

    End Sub

End Class
