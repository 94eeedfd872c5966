' Reads a weather forecast RSS feed for a location and writes today's high temperature to
' Homepage's todayHighLabel. All of this happens in the constructor, so creating a Weather object
' performs the network fetch. getImage searches the Weather Icons folder under the current
' directory for a file whose name contains the given text.
Imports System.Xml
Imports System.IO

Public Class Weather


    ''' <summary>
    ''' location and unit are appended raw to the query string as the p and u parameters.
    ''' </summary>
    Sub New(ByVal location As String, ByVal unit As String)

        '==============================================

        Dim UpdateRSS As XmlDocument = New XmlDocument()


        ' Update the RSS Feed using the Forcast URL

        UpdateRSS.Load("http://xml.weather.yahoo.com/forecastrss?p=" & location & "&u=" & unit)


        Dim forecastNodes As XmlNodeList


        Dim forecastNode As XmlNode

        Dim namespaceManager As XmlNamespaceManager

        ' The namespace manager uses the document's NameTable. The yweather prefix must be
        ' registered before SelectNodes, or the XPath prefix is undefined and the query throws.
        namespaceManager = New XmlNamespaceManager(UpdateRSS.NameTable)

        namespaceManager.AddNamespace("yweather", "http://xml.weather.yahoo.com/ns/rss/1.0")

        forecastNodes = UpdateRSS.SelectNodes("/rss/channel/item/yweather:forecast", namespaceManager)


        ' The first forecast element is taken as today's. If the feed has none, forecastNode is
        ' Nothing and the next line throws.
        forecastNode = forecastNodes(0)


        ' The high attribute is copied as raw text with no parsing, so the label shows exactly
        ' what the feed sends.
        Homepage.todayHighLabel.Text = forecastNode.Attributes("high").InnerText

        Homepage.todayHighLabel.Text = Homepage.todayHighLabel.Text & " °C"

        '======================================================================

    End Sub

    Public Sub getImage(ByVal imageName, ByVal imageNo)

        Dim folderLocation = Directory.GetCurrentDirectory() & "\Movie Contents\Weather Icons"

        Dim dirinfo = New DirectoryInfo(folderLocation)

        Dim fileinfo() As FileInfo

        fileinfo = dirinfo.GetFiles

        Dim fi As FileInfo


        ' imageNo only chooses among five branches that each run the same search. Values outside 1
        ' to 5 match no Case, and nothing happens.
        Select Case imageNo

            Case 1

                For Each fi In fileinfo

                    ' Matching is a case-insensitive substring test, so the first file in the
                    ' GetFiles result whose name contains imageName is chosen, and Exit For ends
                    ' the search.
                    If fi.Name.ToLower.Contains(imageName.ToLower) Then

                        Using fs As New FileStream(fi.FullName, FileMode.Open, FileAccess.Read)

                        End Using
                        Exit For
                    End If
                Next

            Case 2

                For Each fi In fileinfo

                    If fi.Name.ToLower.Contains(imageName.ToLower) Then

                        Using fs As New FileStream(fi.FullName, FileMode.Open, FileAccess.Read)

                        End Using
                        Exit For
                    End If
                Next

            Case 3

                For Each fi In fileinfo

                    If fi.Name.ToLower.Contains(imageName.ToLower) Then

                        Using fs As New FileStream(fi.FullName, FileMode.Open, FileAccess.Read)

                        End Using
                        Exit For
                    End If
                Next

            Case 4

                For Each fi In fileinfo

                    If fi.Name.ToLower.Contains(imageName.ToLower) Then

                        Using fs As New FileStream(fi.FullName, FileMode.Open, FileAccess.Read)

                        End Using
                        Exit For
                    End If
                Next


            Case 5

                For Each fi In fileinfo


                    If fi.Name.ToLower.Contains(imageName.ToLower) Then

                        Using fs As New FileStream(fi.FullName, FileMode.Open, FileAccess.Read)

                        End Using
                        Exit For
                    End If
                Next

        End Select

    End Sub


End Class
