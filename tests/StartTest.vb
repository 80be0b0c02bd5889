''' <summary>
''' Starts the real application once, collects each picture box image when the form first shows,
''' closes it, then checks for seven bitmaps and a settings save at shutdown.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub ShowsTheSevenPicturesAndSavesTheSettingsAtShutdown()
        Dim saved As Boolean
        AddHandler Global.Sample.My.Settings.SettingsSaving, Sub() saved = True
        Dim form As Global.Sample.Form1 = Global.Sample.My.Forms.Form1
        Dim pictures As New List(Of Image)
        AddHandler form.Shown,
            Sub()
                For Each box In form.Controls.OfType(Of PictureBox)()
                    pictures.Add(box.Image)
                Next
                form.Close()
            End Sub

        ' Run blocks until the Shown handler closes the form, so the assertions below see filled
        ' results.
        Global.Sample.My.Application.Run(New String() {})

        Assert.Equal(7, pictures.Count)
        Assert.All(pictures, Sub(picture) Assert.IsType(Of Bitmap)(picture))
        Assert.True(saved)
    End Sub
End Class
