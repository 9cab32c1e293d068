''' <summary>
''' xUnit tests that show the main form and check its named controls: at start the details and close
''' buttons are visible and the info box hidden, clicking details swaps that button for a non-empty
''' info box, and clicking close on show ends the message loop.
''' </summary>
Public Class FrmMainTests
    <Fact>
    Public Sub StartShowsButtonsWithInfoHidden()
        Using f As New frmMain
            f.Show()
            ' An alpha of 0 means the icon's pixel at (8, 8) is fully transparent.
            Assert.Equal(0, CInt(f.Icon.ToBitmap().GetPixel(8, 8).A))
            Assert.True(f.Controls("cmdDetails").Visible)
            Assert.True(f.Controls("cmdClose").Visible)
            Assert.False(f.Controls("txtInfo").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DetailsShowsInfoInPlaceOfButton()
        Using f As New frmMain
            f.Show()
            CType(f.Controls("cmdDetails"), Button).PerformClick()
            Assert.False(f.Controls("cmdDetails").Visible)
            Assert.True(f.Controls("txtInfo").Visible)
            Assert.NotEmpty(f.Controls("txtInfo").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseEndsTheRun()
        Dim timedOut As Boolean
        Using f As New frmMain, t As New Timer With {.Interval = 5000}
            AddHandler f.Shown, Sub() CType(f.Controls("cmdClose"), Button).PerformClick()
            ' If cmdClose fails to close the form, this tick closes it after 5000 ms so Run
            ' returns instead of hanging, and the flag fails the test.
            AddHandler t.Tick, Sub()
                                   timedOut = True
                                   f.Close()
                               End Sub
            t.Start()
            ' Blocks until the form closes.
            Application.Run(f)
        End Using
        Assert.False(timedOut)
    End Sub
End Class
