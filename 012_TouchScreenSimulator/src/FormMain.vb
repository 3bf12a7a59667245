''' <summary>
''' A 240x400 panel stands in for the phone display. Each click on it is sent to the phone.
''' </summary>
Public Class FormMain

#Region "Form Events"

    ''' <summary>
    ''' This runs inside ShowDialog from Initialize, after Engine and TSSAppPath are set.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Perform initialization functions

            ' Populate the Application version
            TSSVersion = StripVersion()

            ' Set the Form Text and start position
            FormMainPtr.Text = "Touch Screen Simulator v" & TSSVersion
            FormMainPtr.StartPosition = FormStartPosition.CenterScreen

            ' Obtain the pointers to be used in this form
            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
            ' This pointer MUST be retrieved in order for the subject to work.  If not found end the subject.
            If Found = 0 Then
                ' The object could not be found.
                IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                ' Closing here ends the modal dialog, so Initialize returns without loading the
                ' images.
                FormMainPtr.Close()
                Exit Sub
            End If

            ' Obtain the pointers to be used in this form
            CommQCPtr = Engine.GetObjectReference("COMMQC", Found)
            ' This pointer MUST be retrieved in order for the subject to work.  If not found end the subject.
            If Found = 0 Then
                ' The object could not be found.
                IntResponse = MsgBox("Could not find COMMQC pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                FormMainPtr.Close()
                Exit Sub
            End If

            ' Load the stock images and resize them
            ImageRed = Image.FromFile(IO.Path.Combine(TSSAppPath, "Red.gif"))
            ' If any file is missing, Image.FromFile throws. The remaining loads and resizes are
            ' then skipped, but the form stays open.
            ImageBlue = Image.FromFile(IO.Path.Combine(TSSAppPath, "Blue.gif"))
            ImageGreen = Image.FromFile(IO.Path.Combine(TSSAppPath, "Green.gif"))
            ImagePink = Image.FromFile(IO.Path.Combine(TSSAppPath, "Pink.gif"))
            ImageYellow = Image.FromFile(IO.Path.Combine(TSSAppPath, "Yellow.gif"))

            ' Resize the images
            ImageBlue = ResizeImage(ImageBlue)
            ' The originals are replaced by 20x20 copies, whatever their shape. The callback is
            ' only there because the signature needs it.
            ImageRed = ResizeImage(ImageRed)
            ImageGreen = ResizeImage(ImageGreen)
            ImagePink = ResizeImage(ImagePink)
            ImageYellow = ResizeImage(ImageYellow)

            If RunAs = "RADIOCOMM" Then
                ' Do nothing
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Function ResizeImage(ByVal Source As Image) As Image
        Dim Resized As Image = Source.GetThumbnailImage(20, 20, dummyCallBack, IntPtr.Zero)
        Source.Dispose()
        Return Resized
    End Function

    ''' <summary>
    ''' The X and Y values are pixels from the panel's top-left corner, not from the form or the
    ''' screen.
    ''' </summary>
    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        TextBoxXValue.Text = e.X
        TextBoxYValue.Text = e.Y
        ' The payload is "02" followed by X and then Y, each passed through Dec2Hex with a width
        ' of 2.
        CommP2K("TOUCH_SCREEN", AnsP2K, "02" & Dec2Hex(e.X, 2) & Dec2Hex(e.Y, 2), "", True)
    End Sub

#End Region

End Class
