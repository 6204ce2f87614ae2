' Sends account-setting changes to the endpoint under My.Settings.TwitterUrl. Each update method
' builds its values into the URL query string and hands that URI to PerformWebRequest as a POST
' with an empty body. Credentials are read from Globals.myUsername and Globals.myPassword when
' each request is made. Every public function returns Nothing, so a caller learns of failure only
' from an exception.
Namespace TwitterProfile
    Public Class UpdateProfile
        ''' <summary>
        ''' The bounds are swapped when given in reverse, and Random.Next excludes the upper bound.
        ''' So RandomNumber(9999999, 999999) yields 999999 to 9999998. Because the seed is the
        ''' current millisecond (0–999), calls within the same millisecond return the same number.
        ''' </summary>
        Public Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
            Dim Generator As New Random(DateTime.Now.Millisecond)
            If MinNumber > MaxNumber Then
                Dim temp As Integer = MinNumber
                MinNumber = MaxNumber
                MaxNumber = temp
            End If
            Return Generator.Next(MinNumber, MaxNumber)
        End Function
        Public Function UpdateProfileColors(Optional ByVal Profile_BK_Color As String = "FFFFFF", Optional ByVal Profile_Text_Color As String = "000000", Optional ByVal Profile_Link_Color As String = "0000CC", Optional ByVal SDBar_Fill_Color As String = "00FFBB", Optional ByVal Profile_Border_Color As String = "000000")
            ' Values are escaped, so a colour may be given with its '#' (as the profile editor asks).
            Dim Base_URL As String = My.Settings.TwitterUrl & "account/update_profile_colors.xml?Profile_Background_Color={0}&Profile_Text_Color={1}&Profile_Link_Color={2}&Profile_Sidebar_Fill_Color={3}&Profile_Sidebar_Border_Color={4}"
            Dim color2 As System.Uri = New System.Uri(String.Format(Base_URL, Web.HttpUtility.UrlEncode(Profile_BK_Color), Web.HttpUtility.UrlEncode(Profile_Text_Color), Web.HttpUtility.UrlEncode(Profile_Link_Color), Web.HttpUtility.UrlEncode(SDBar_Fill_Color), Web.HttpUtility.UrlEncode(Profile_Border_Color)))
            PerformWebRequest(color2, "POST")
        End Function
        Public Function Updatedevice(ByVal Device As String)
            ' Unlike the other update methods, Device goes into the URL without UrlEncode, so it
            ' must already be query-safe.
            Dim color2 As System.Uri = New System.Uri(String.Format(My.Settings.TwitterUrl & "account/update_delivery_device.xml?device={0}", Device))
            PerformWebRequest(color2, "POST")
        End Function
        Public Function UpdateLocationDesc(ByVal Username As String, ByVal Password As String, Optional ByVal location As String = "", Optional ByVal name As String = "", Optional ByVal description As String = "", Optional ByVal email As String = "", Optional ByVal url As String = "")
            Dim Base_URL As String = My.Settings.TwitterUrl & "account/update_profile.xml?name={0}&email={1}&url={2}&location={3}&description={4}"
            ' The placeholders are filled in the order name, email, url, location, description,
            ' which differs from the parameter order. An omitted optional value produces an empty
            ' parameter such as "email=".
            Dim tosend As System.Uri = New System.Uri(String.Format(Base_URL, Web.HttpUtility.UrlEncode(name), Web.HttpUtility.UrlEncode(email), Web.HttpUtility.UrlEncode(url), Web.HttpUtility.UrlEncode(location), Web.HttpUtility.UrlEncode(description)))
            PerformWebRequest(tosend, "POST")
        End Function
        ''' <summary>
        ''' Errors are logged under event id 99851 and passed on, so callers can tell success from
        ''' failure.
        ''' </summary>
        Public Function PerformWebRequest(ByVal URI As Uri, ByVal HTTPMethod As String)
            Dim post As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(URI), Net.HttpWebRequest)
            post.Method = HTTPMethod
            post.MaximumAutomaticRedirections = 4
            ' This limit is measured in kilobytes, so response headers may total up to 4 KB.
            post.MaximumResponseHeadersLength = 4
            ' All data travels in the query string, so the POST declares a zero-length body and
            ' never opens a request stream.
            post.ContentLength = 0
            post.Credentials = New System.Net.NetworkCredential(Globals.myUsername, Globals.myPassword)
            Dim response2 As System.Net.HttpWebResponse
            Dim sr As System.IO.StreamReader
            Try
                response2 = DirectCast(post.GetResponse(), Net.HttpWebResponse)

                'Get the response stream
                Dim Stream As IO.Stream = response2.GetResponseStream
                sr = New System.IO.StreamReader(Stream, System.Text.Encoding.UTF8)

                'Read the whole contents and return as a string
                Dim someString As String = sr.ReadToEnd()
                response2.Close()
                sr.Close()
            Catch ex As Exception
                My.Application.Log.WriteEntry("Error While Upgrading Profile Colors. DETAILS: " & ex.ToString(), TraceEventType.Critical, 99851)
                Throw
            End Try
        End Function
    End Class
End Namespace
