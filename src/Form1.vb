''' <summary>
''' Turns the form's link labels into a fixed set of launchers: each of forty-three LinkLabel click
''' handlers passes one hard-coded web address to Process.Start. Each handler is bound through its
''' Handles clause, so it needs a WithEvents control field of exactly that name on the form. The
''' handlers share no state, so clicks can come in any order and each click makes its own launch
''' request. Labels 1 through 42 open shared-document addresses whose identifier ends in the label's
''' own number, and label 43 opens a channel page on a video site.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Ignores sender and e. If the label's text holds several link areas, every one of them opens
    ''' this same address. LinkVisited is not set here, so the label keeps its unvisited colour
    ''' after a click.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The Process returned by Process.Start is discarded. Any exception the call raises is not
        ' caught here and propagates out of the LinkClicked event.
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_01")
    End Sub

    ''' <summary>
    ''' Follows the same pattern as LinkLabel1: the number in the control name matches the two-digit
    ''' number that ends the file identifier, so LinkLabel2 opens the identifier ending in 02.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_02")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_03")
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_04")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_05")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_06")
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_07")
    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_08")
    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_09")
    End Sub

    ''' <summary>
    ''' From 10 onward the control number and the identifier suffix share the same two digits with
    ''' no padding, so LinkLabel10 maps to the identifier ending in 10, while labels 1 to 9 map to
    ''' suffixes with a leading zero.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_10")
    End Sub

    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_11")
    End Sub

    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_12")
    End Sub

    Private Sub LinkLabel13_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_13")
    End Sub

    Private Sub LinkLabel14_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_14")
    End Sub

    Private Sub LinkLabel15_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_15")
    End Sub

    Private Sub LinkLabel16_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_16")
    End Sub

    Private Sub LinkLabel17_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_17")
    End Sub

    Private Sub LinkLabel18_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_18")
    End Sub

    Private Sub LinkLabel19_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_19")
    End Sub

    Private Sub LinkLabel20_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_20")
    End Sub

    ''' <summary>
    ''' Renaming LinkLabel21 without also editing this Handles clause stops compilation, because
    ''' Handles must name a WithEvents field that exists on the class.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_21")
    End Sub

    Private Sub LinkLabel22_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_22")
    End Sub

    Private Sub LinkLabel23_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_23")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread during the click. Process.Start returns without waiting for the
    ''' started program to finish, so the form stays responsive while the target opens.
    ''' </summary>
    Private Sub LinkLabel24_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_24")
    End Sub

    Private Sub LinkLabel25_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_25")
    End Sub

    Private Sub LinkLabel26_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_26")
    End Sub

    Private Sub LinkLabel27_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_27")
    End Sub

    Private Sub LinkLabel28_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_28")
    End Sub

    Private Sub LinkLabel29_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_29")
    End Sub

    Private Sub LinkLabel30_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_30")
    End Sub

    Private Sub LinkLabel31_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_31")
    End Sub

    Private Sub LinkLabel32_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_32")
    End Sub

    Private Sub LinkLabel33_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_33")
    End Sub

    Private Sub LinkLabel34_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_34")
    End Sub

    Private Sub LinkLabel35_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_35")
    End Sub

    Private Sub LinkLabel36_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_36")
    End Sub

    Private Sub LinkLabel37_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel37.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_37")
    End Sub

    Private Sub LinkLabel38_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel38.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_38")
    End Sub

    Private Sub LinkLabel39_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel39.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_39")
    End Sub

    Private Sub LinkLabel40_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel40.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_40")
    End Sub

    Private Sub LinkLabel41_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel41.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_41")
    End Sub

    ''' <summary>
    ''' Last of the numbered document links. The suffixes 01 to 42 have no gaps or repeats, so each
    ''' identifier is opened by exactly one label.
    ''' </summary>
    Private Sub LinkLabel42_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel42.LinkClicked
        Process.Start("https://drive.google.com/open?id=EXAMPLE_FILE_ID_42")
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Breaks the numbering pattern: this label opens a video channel page rather than a
    ''' shared-document address, and its handler comes after the Label1 handler instead of among the
    ''' other links.
    ''' </summary>
    Private Sub LinkLabel43_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel43.LinkClicked
        ' Uses the same Process.Start call as the other handlers, with the same discarded return
        ' value and the same uncaught exceptions on failure.
        Process.Start("https://videos.example/c/examplechannel")
    End Sub
End Class
