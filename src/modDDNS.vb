Imports System.Net
Imports System.Net.Sockets
Imports System.IO


Module modDDNS

    ''' <summary>
    ''' Asks up to three external services in turn for the public address, each with a 5-second
    ''' timeout. It returns the first reply that ValidarIP accepts, or an empty string when none
    ''' does.
    ''' </summary>
    Public Function WhatsmyIP() As String
        ' Errors do not raise here; a failing request runs on to the validation, and a reply that
        ' does not validate makes the code try the next service.
        On Error Resume Next
        Dim ipExterna As String = ""

        Dim myReq As HttpWebRequest = DirectCast(WebRequest.Create("http://myip.dnsomatic.com"), HttpWebRequest)
        myReq.Timeout = 5000
        Dim myResp As HttpWebResponse = DirectCast(myReq.GetResponse(), HttpWebResponse)

        Dim reader As New StreamReader(myResp.GetResponseStream())

        ipExterna = reader.ReadToEnd()
        myResp.Close()

        If ValidarIP(ipExterna) Then
            Return ipExterna
        Else
            myReq = DirectCast(WebRequest.Create("http://ifconfig.me/ip"), HttpWebRequest)
            myReq.Timeout = 5000
            myResp = DirectCast(myReq.GetResponse(), HttpWebResponse)
            reader = New StreamReader(myResp.GetResponseStream())
            ipExterna = reader.ReadToEnd()
            myResp.Close()

            If ValidarIP(ipExterna) Then
                Return ipExterna
            Else
                myReq = DirectCast(WebRequest.Create("http://icanhazip.com"), HttpWebRequest)
                myReq.Timeout = 5000
                myResp = DirectCast(myReq.GetResponse(), HttpWebResponse)
                reader = New StreamReader(myResp.GetResponseStream())
                ipExterna = reader.ReadToEnd()
                myResp.Close()

                If ValidarIP(ipExterna) Then
                    Return ipExterna
                Else
                    Return ""
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns True when IPAddress.Parse accepts the text as IPv4 or IPv6; any exception, including
    ''' for Nothing, gives False. Short forms pass too, for example "10" parses as 0.0.0.10.
    ''' </summary>
    Public Function ValidarIP(myip As String) As Boolean
        Try
            Dim IP As IPAddress = IPAddress.Parse(myip)

            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function


End Module
