' Captures a WinForms control as a PNG in the temp folder, then opens WhatsApp Desktop if it
' exists at the per-user path, otherwise WhatsApp Web in the browser. Finally Explorer opens with
' the image selected so the user attaches it by hand, since nothing is sent automatically. Any
' exception is reported in a message box rather than rethrown.
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Public Class WhatsAppScreenshotHelper

    Public Shared Sub SendGridScreenshot(ByVal grid As System.Windows.Forms.Control, Optional ByVal phoneNumber As String = "")
        Try
            ' phoneNumber is used only for opening WhatsApp Web with a phone number
            If String.IsNullOrWhiteSpace(phoneNumber) Then
                ' Cancelling returns an empty string, which later falls back to the Web main page;
                ' the number is ignored when the desktop app is found.
                phoneNumber = InputBox("Enter WhatsApp phone number (with country code, e.g. 919876543210):" & vbCrLf & "Leave blank to open WhatsApp main page.", "Send WhatsApp Screenshot")
            End If

            ' Capture grid to image and save in temp folder
            Dim screenshotPath As String = Path.Combine(Path.GetTempPath(), $"GridScreenshot_{Now.Ticks}.png")
            ' Each call writes a new Ticks-named file that is never deleted here; a zero-size
            ' control makes the Bitmap constructor throw into the Catch.
            Using bmp As New Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(bmp, New Rectangle(0, 0, grid.Width, grid.Height))
                bmp.Save(screenshotPath, System.Drawing.Imaging.ImageFormat.Png)
            End Using

            ' Try to open WhatsApp Desktop app
            Dim waDesktopApp As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "WhatsApp\WhatsApp.exe")
            ' Desktop presence is judged only by this one path existing.
            Dim isDesktopWhatsApp As Boolean = File.Exists(waDesktopApp)
            If isDesktopWhatsApp Then
                Process.Start(waDesktopApp)
                MessageBox.Show("WhatsApp Desktop opened. Please attach the screenshot from the opened folder.", "WhatsApp Screenshot", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Dim waWebUrl As String = "https://web.whatsapp.com/"
                If Not String.IsNullOrWhiteSpace(phoneNumber) Then
                    ' The number prefills a chat whose message reads "See attached screenshot",
                    ' with %20 encoding spaces.
                    waWebUrl = $"https://web.whatsapp.com/send?phone={phoneNumber}&text=See%20attached%20screenshot"
                End If
                Process.Start(waWebUrl)
                MessageBox.Show("WhatsApp Web opened in your browser. Please attach the screenshot from the opened folder.", "WhatsApp Screenshot", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Open folder with the image for easy drag-and-drop
            Process.Start("explorer.exe", $"/select,{screenshotPath}")
        Catch ex As Exception
            ' Failures while capturing, saving or starting processes all end here.
            MessageBox.Show("Error sending WhatsApp screenshot: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
