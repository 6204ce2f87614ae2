Imports System.Net
Imports System.IO
Namespace TwitterProfile
    Public Class ImageUploader
        Public Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
            Dim Generator As New Random(DateTime.Now.Millisecond)
            If MinNumber > MaxNumber Then
                Dim temp As Integer = MinNumber
                MinNumber = MaxNumber
                MaxNumber = temp
            End If
            Return Generator.Next(MinNumber, MaxNumber)
        End Function
        ''' <summary>
        ''' Extension is the file's own extension without its dot, so "photo.jpeg" gives "jpeg".
        ''' Expect100Continue is turned off for the whole process.
        ''' </summary>
        Public Function UploadMyImage(ByVal FileName As String)

            'Set expect100continue - important if you want upload image more than 1MB
            ServicePointManager.Expect100Continue = False
            'Generate Random Number for the Boundary
            Dim bound As String = Guid.NewGuid().ToString()
            'Fetch the Extension of the image
            Dim Extension As String = Path.GetExtension(FileName).TrimStart("."c)
            Dim RandomImage As New UpdateProfile
            Dim RandomFileName As String = RandomImage.RandomNumber(9999999, 999999)
            'Create the Http webRequest
            Dim UploadHttpRequest As HttpWebRequest = WebRequest.Create(My.Settings.TwitterUrl & "account/update_profile_image.xml")
            UploadHttpRequest.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
            'This is still Buggy but work on 90% success
            UploadHttpRequest.AllowWriteStreamBuffering = True
            UploadHttpRequest.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
            ' The GUID is the boundary. The part opens with "--" plus the GUID, and the body ends
            ' with "--" plus the GUID plus "--".
            UploadHttpRequest.ContentType = String.Format("multipart/form-data;boundary={0}", bound)
            UploadHttpRequest.Method = "POST"
            ' Initialize variables
            Dim bytImage As Byte()
            Dim memo As System.Text.StringBuilder
            Dim endBoundary As String
            'get the boundary (used to format and end the content)
            Dim boundary As String = "--" + bound
            'get the boundary (used to format and end the content)
            endBoundary = "--" + bound + "--"

            ' Add parameters and file content to string
            ' Combine the full string, and turn it into a byte array
            memo = New System.Text.StringBuilder()
            'get the image binary data
            bytImage = My.Computer.FileSystem.ReadAllBytes(FileName)
            'Debugging Thread
            Threading.Thread.Sleep(500)
            'Enter the required parameters, including the image. 
            memo.AppendLine(boundary)
            ' The sent name is "MyTwittXImg" plus a number from 99 to 998 plus the extension, e.g.
            ' "MyTwittXImg512.png".
            memo.AppendLine(String.Format("Content-Disposition: form-data; name=""image""; filename=""{0}""", "MyTwittXImg" & RandomNumber(999, 99).ToString & "." & Extension))
            memo.AppendLine("Content-Type: image/" & Extension)
            ' A blank line ends the part headers. ISO-8859-1 maps each byte to one character and
            ' back, so the image bytes reach fileData unchanged.
            memo.AppendLine()

            'Convert the image to a String
            memo.AppendLine(System.Text.Encoding.GetEncoding("iso-8859-1").GetString(bytImage))
            memo.AppendLine(endBoundary)

            ' Get byte data
            Dim fileData() As Byte = System.Text.Encoding.GetEncoding("iso-8859-1").GetBytes(memo.ToString)

            'set content length of the Uploadhttprequest
            UploadHttpRequest.ContentLength = fileData.Length

            'create an upload stream, write the file data to it, then close the stream
            Dim putString As String

            ' Exactly fileData.Length bytes must be written, to match ContentLength.
            Using dataStream As Stream = UploadHttpRequest.GetRequestStream()
                dataStream.Write(fileData, 0, fileData.Length)
                dataStream.Flush()
                dataStream.Close()
                ' There is no Try here, so a failed upload raises a WebException to the caller.
                ' The response text is discarded.
                Using response As WebResponse = UploadHttpRequest.GetResponse
                    Using sr As New StreamReader(response.GetResponseStream)
                        putString = sr.ReadToEnd()
                    End Using
                End Using
            End Using

            Return Nothing
        End Function
    End Class
End Namespace
