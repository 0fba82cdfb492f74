Imports System.Xml
Imports System.IO

''' <summary>
''' Reads five base64 elements from an XML file into separate memory streams.
''' </summary>
Public Class loadwps
    Public wpssid1 As MemoryStream = New MemoryStream
    Public wpssid2 As MemoryStream = New MemoryStream
    Public fog1 As MemoryStream = New MemoryStream
    Public logo As MemoryStream = New MemoryStream
    Public rtbox As MemoryStream = New MemoryStream

    Public Sub New(ByVal Source As String)
        ' An empty path leaves all five streams empty.
        If Source = "" Then Exit Sub
        Dim s As XmlTextReader = New XmlTextReader(Source)
        Try
            ' The resolver is disabled so external resources referenced by the document are not
            ' fetched.
            s.XmlResolver = Nothing
            ' The buffer holds 1000 bytes, but each read asks for at most 50.
            Dim buf(999) As Byte
            Dim cnt As Integer = 0
            ' ReadToFollowing only searches forward, so the elements must appear in the order read
            ' here.
            s.ReadToFollowing("WPS-SID1")
            ' The method returns 0 once the element's content is exhausted, which ends the loop.
            cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            While cnt > 0
                Me.wpssid1.Write(buf, 0, cnt)
                cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            End While
            ' The stream's position is left at the end of the written data, so readers must seek
            ' back to 0 first.
            Me.wpssid1.Flush()

            s.ReadToFollowing("WPS-SID2")
            cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            While cnt > 0
                Me.wpssid2.Write(buf, 0, cnt)
                cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            End While
            Me.wpssid2.Flush()

            s.ReadToFollowing("FOG1")
            cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            While cnt > 0
                Me.fog1.Write(buf, 0, cnt)
                cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            End While
            Me.fog1.Flush()

            s.ReadToFollowing("LOGO")
            cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            While cnt > 0
                Me.logo.Write(buf, 0, cnt)
                cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            End While
            Me.logo.Flush()

            s.ReadToFollowing("RTBOX")
            cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            While cnt > 0
                Me.rtbox.Write(buf, 0, cnt)
                cnt = s.ReadElementContentAsBase64(buf, 0, 50)
            End While
            Me.rtbox.Flush()


        Finally
            ' The reader closes even when a read throws, and the exception still propagates,
            ' leaving later streams empty.
            s.Close()
        End Try
    End Sub


End Class
