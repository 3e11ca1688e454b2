Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.Net
Imports System.Net.Http
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Windows.Forms
Imports Guna.UI2.WinForms
Imports Newtonsoft
Imports Newtonsoft.Json
Imports ValdeZo.MyConfig

Module ConstFunctions
    '=> => => => => => => => => => => => apps functions 
    Function startForm() As String
        Return "Hello, from the global function!"
    End Function

    Function help() As String
        Dim Url As String = GLobalData.APP_SUPPORT
        ' UseShellExecute must be True on .NET 6 for a URL to open in the default browser.
        Process.Start(New ProcessStartInfo(Url) With {.UseShellExecute = True})
    End Function

    Function register() As String
        Dim Url As String = GLobalData.APP_REGISTER
        Process.Start(New ProcessStartInfo(Url) With {.UseShellExecute = True})
    End Function
    Function launch(uri As String) As String
        Process.Start(New ProcessStartInfo(uri) With {.UseShellExecute = True})
    End Function
    Function update() As String
        Dim Url As String = GLobalData.APP_UPDATE
        Process.Start(New ProcessStartInfo(Url) With {.UseShellExecute = True})
    End Function

    Function ImageToBase64(image As Image) As String
        ' Convert image to Base64 format
        Using ms As New IO.MemoryStream()
            ' Always saved as JPEG, so any transparency in the source is lost.
            image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            Return Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

    Function selectImage(place As Guna.UI2.WinForms.Guna2ImageButton) As String
        Dim fileDialog As New OpenFileDialog()
        fileDialog.Filter = "Image Files (*.jpg; *.jpeg; *.png; *.bmp)|*.jpg; *.jpeg; *.png; *.bmp"

        If fileDialog.ShowDialog() = DialogResult.OK Then
            Try

                ' FromFile keeps the file locked while the image is alive.
                Dim im As Image = Image.FromFile(fileDialog.FileName)
                place.Image = im


            Catch ex As Exception
                MessageBox.Show("Error loading the selected image: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Function

    Function SetImageFromUrl(imageUrl As String, imageBox As Guna.UI2.WinForms.Guna2ImageButton)
        Try
            ' Download the image as bytes
            Using client As New WebClient()
                Dim imageBytes As Byte() = client.DownloadData(imageUrl)

                ' Create a memory stream from the image bytes
                Using ms As New IO.MemoryStream(imageBytes)
                    ' Load the image into the image button
                    Using img As Image = Image.FromStream(ms)
                        imageBox.Image = New Bitmap(img)
                    End Using

                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Error loading image: " & ex.Message)
        End Try
    End Function

    Function maintenance() As String
        MessageBox.Show("Under maintenance", "Under maintenance", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    Function getAgeFromDate(datebox As Guna2DateTimePicker, agebox As Guna2TextBox) As String
        ' Read the picked date straight from the picker, whatever its display format.
        Dim inputDate As DateTime = datebox.Value.Date

        ' Get the current date
        Dim currentDate As DateTime = DateTime.Now

        ' Calculate the age
        Dim age As Integer = currentDate.Year - inputDate.Year

        ' Adjust age if the current date hasn't reached the birth month and day
        If (currentDate.Month < inputDate.Month) Or (currentDate.Month = inputDate.Month And currentDate.Day < inputDate.Day) Then
            age -= 1
        End If

        ' Writes the age with a "Y" suffix, such as "29Y", into the box. The function itself
        ' returns no value.
        agebox.Text = age & "Y"
    End Function
    '=> => => => => => => => => => => => apps functions 

    '=> => => => => => => => => => => => properties functions 

    Function DownloadImageAndReturn(imageUrl As String) As Drawing.Image
        Dim imageData() As Byte
        Using downloader As New WebClient()

            ' Download the image data into a byte array
            imageData = downloader.DownloadData(GLobalData.APP_IMGS & imageUrl)
        End Using

        ' Always 150x150 whatever the source shape, so a 300x150 picture is squeezed to half its
        ' width.
        Dim resizedBitmap As New Drawing.Bitmap(150, 150)
        ' Convert the byte array into an Image object
        Using ms As New IO.MemoryStream(imageData), sourceImage As Drawing.Image = Drawing.Image.FromStream(ms)
            Using g As Drawing.Graphics = Drawing.Graphics.FromImage(resizedBitmap)
                g.DrawImage(sourceImage, 0, 0, 150, 150)
            End Using
        End Using
        ' Return the resized Bitmap
        Return resizedBitmap
    End Function


    '=> => => => => => => => => => => => properties functions

    '=> => => => => => => => => => => => dates functions

    Function formatDate(myform As Form)
        ' Loop through each control on the form
        For Each ctrl As Control In myform.Controls
            ' Check if the control is a DateTimePicker
            If TypeOf ctrl Is Guna2DateTimePicker Then
                ' Only direct children of the form are checked, so pickers inside panels or other
                ' containers keep their values.
                Dim dateTimePicker As Guna2DateTimePicker = CType(ctrl, Guna2DateTimePicker)
                ' Set the current date and display it in "dd-MM-yyyy" format
                dateTimePicker.Value = DateTime.Now
                dateTimePicker.CustomFormat = "dd-MM-yyyy"
            End If
        Next
    End Function
    '=> => => => => => => => => => => => dates functions
    Private Function PrintPDF()
        Try
            Dim pdfPath As String = IO.Path.Combine(Application.StartupPath, "downloaded.pdf")

            ' Create a PrintDocument object
            Dim printDoc As New Drawing.Printing.PrintDocument()

            ' Use new printer settings before setting print settings
            printDoc.PrinterSettings = New Drawing.Printing.PrinterSettings()
            ' Set the page settings
            printDoc.DefaultPageSettings.Landscape = False
            printDoc.DefaultPageSettings.Margins = New Drawing.Printing.Margins(50, 50, 50, 50) ' Set margins

            ' Show the print dialog to choose printer and settings
            Dim dialog As New PrintDialog()
            dialog.Document = printDoc
            ' Printing happens only if the user confirms the dialog.
            If dialog.ShowDialog() = DialogResult.OK Then
                ' Print the document using the selected printer and settings
                printDoc.Print()
            End If
        Catch ex As Exception
            MessageBox.Show("Error printing the PDF: " & ex.Message)
        End Try
    End Function
    '=> => => => => => => => => => => => debug functions

    Function debugme(resp As String)
        ' Only when the debug flag is set is the response shown and copied to the clipboard.
        If GLobalData.DSI_DEBUG Then
            MessageBox.Show(resp.ToString())
            My.Computer.Clipboard.SetText(resp)
        End If
    End Function

    '=> => => => => => => => => => => => dsi functions
    ''' <summary>
    ''' Awaits a load that a constructor starts without Await, so a failed request hides the
    ''' spinner and shows its error instead of vanishing with the task.
    ''' </summary>
    Async Sub showLoadError(load As Task)
        Try
            Await load
        Catch ex As Exception
            CircularProgressBar.Hide()
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub
    Function alert(message As String, caption As String)
        MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Function

    Function confirmation(message As String)
        Dim result As DialogResult = MessageBox.Show(message, "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        ' Check the user's response
        If result = DialogResult.Yes Then
            ' Only a Yes answer returns True.
            Return True
        Else
            Return False
        End If
    End Function
    Function GET_DATE_DIFFERENCE_IN_DAYS(selectedDate As DateTime)
        Dim currentDate As DateTime = DateTime.Today
        ' Positive when selectedDate is in the past, negative when it is in the future.
        Return CInt(DateDiff(DateInterval.Day, selectedDate, currentDate))
    End Function
    Function GET_DATE_DIFFERENCE_IN_MONTH(selectedDate As DateTime)
        Dim currentDate As DateTime = DateTime.Today
        ' DateDiff by month counts calendar month boundaries and ignores the day. Day 31 of one
        ' month to day 1 of the next counts as 1.
        Return CInt(DateDiff(DateInterval.Month, selectedDate, currentDate))
    End Function

    Async Function DownloadAndPrintPDF(uri As String) As Task(Of Boolean)
        Try
            ' Download the PDF file
            Using client As New HttpClient()
                ' Replace with the URL to your PDF file
                Dim pdfUrl As String = "https://pdf-service.example/api/pdf/"

                ' Download the PDF as bytes
                Dim pdfBytes() As Byte = Await client.GetByteArrayAsync(pdfUrl)

                ' Save the PDF to a local file
                Dim pdfPath As String = IO.Path.Combine(Application.StartupPath, "downloaded.pdf")
                ' Overwrites any earlier downloaded.pdf in the startup folder, the same path
                ' PrintPDF builds.
                IO.File.WriteAllBytes(pdfPath, pdfBytes)
                Return True
            End Using
        Catch ex As Exception
            MessageBox.Show("Error downloading the PDF: " & ex.Message)
        End Try
        Return False
    End Function
    Async Function UPDATE_APPROVAL(apr As String, type As String, val As String, action As String) As Task(Of Boolean)
        Using client As New HttpClient
            ' Create a dictionary to hold the data you want to send
            Dim postData As New System.Collections.Generic.Dictionary(Of String, String)()
            postData.Add("id", val)
            postData.Add("cid", GLobalData.cid)
            postData.Add("approval", apr)
            ' The action name becomes a key set to "true". Dictionary.Add throws if action equals
            ' "id", "cid" or "approval".
            postData.Add(action, "true")
            ' Serialize the dictionary into JSON using Json.NET
            CircularProgressBar.Show()
            Dim jsonData As String = JsonConvert.SerializeObject(postData)
            Dim content As New StringContent(jsonData, Encoding.UTF8, "application/text")
            ' Send the PUT request
            Dim response As HttpResponseMessage = Nothing
            Try
                response = Await client.PutAsync(GLobalData.APP_API, content)
            Finally
                ' These lines run whether PutAsync returns or throws.
                CircularProgressBar.Dispose()
                CircularProgressBar.Hide()
            End Try
            If response.IsSuccessStatusCode = True Then
                Dim responseData As String = Await response.Content.ReadAsStringAsync()

                MessageBox.Show(responseData)
                Return True
            Else
                ' Any non-success status returns False without reading the response body.
                MessageBox.Show("Sorry! we can not proceed!")
                Return False
            End If
        End Using
    End Function

End Module
