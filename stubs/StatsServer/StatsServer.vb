' Stands in for the stats service that DorlaRen reads player, rank and award pages from: a game's
' server that no longer answers here. It answers those pages from its own data files: players.txt
' (one line per player-info column: the column name, then one value for each player) and awards.txt
' (pid, award id, level or count). Start DorlaRen with http_proxy=http://127.0.0.1:PORT so its
' requests come here with the service's absolute URLs.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program

    Private m_Rows As New List(Of String())
    Private m_Awards As New List(Of String())

    Sub Main(ByVal args() As String)
        Dim lPort As Integer = CInt(args(0))
        Dim lFolder As String = AppDomain.CurrentDomain.BaseDirectory
        If args.Length > 1 Then lFolder = args(1)

        For Each lLine As String In File.ReadAllLines(Path.Combine(lFolder, "players.txt"))
            If lLine <> "" Then m_Rows.Add(lLine.Split(vbTab))
        Next
        For Each lLine As String In File.ReadAllLines(Path.Combine(lFolder, "awards.txt"))
            If lLine <> "" Then m_Awards.Add(lLine.Split(vbTab))
        Next

        Dim lListener As New TcpListener(IPAddress.Loopback, lPort)
        lListener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & lPort)
        Do
            Dim lClient As TcpClient = lListener.AcceptTcpClient()
            Try
                Answer(lClient.GetStream())
            Catch ex As Exception
            End Try
            lClient.Close()
        Loop
    End Sub

    Private Sub Answer(ByVal aStream As NetworkStream)
        Dim lReader As New StreamReader(aStream, Encoding.ASCII)
        ' Through a proxy setting the request line carries the absolute URL:
        ' "GET http://host/ASP/getplayerinfo.aspx?nick=Alpha HTTP/1.1". Headers are read and ignored.
        Dim lTarget As String = lReader.ReadLine().Split(" "c)(1)
        Do While lReader.ReadLine() <> ""
        Loop

        Dim lQuery As String = ""
        If lTarget.IndexOf("?") >= 0 Then
            lQuery = lTarget.Substring(lTarget.IndexOf("?") + 1)
            lTarget = lTarget.Substring(0, lTarget.IndexOf("?"))
        End If

        Dim lBody As String
        Select Case lTarget.Substring(lTarget.LastIndexOf("/") + 1).ToLower
            Case "getplayerinfo.aspx"
                lBody = PlayerInfo(FindPlayer("nick", QueryValue(lQuery, "nick")))
            Case "getrankinfo.aspx"
                lBody = RankInfo(FindPlayer("pid", QueryValue(lQuery, "pid")))
            Case "getawardsinfo.aspx"
                lBody = AwardsInfo(FindPlayer("pid", QueryValue(lQuery, "pid")))
            Case Else
                lBody = "E" & vbTab & "unknown page" & vbLf
        End Select

        ' The body ends where the connection closes, with no Content-Length.
        Dim lBytes() As Byte = Encoding.UTF8.GetBytes("HTTP/1.1 200 OK" & vbCrLf & _
            "Content-Type: text/plain" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & lBody)
        aStream.Write(lBytes, 0, lBytes.Length)
    End Sub

    Private Function QueryValue(ByVal aQuery As String, ByVal aName As String) As String
        For Each lPair As String In aQuery.Split("&"c)
            Dim lParts() As String = lPair.Split(New Char() {"="c}, 2)
            If lParts.Length = 2 AndAlso String.Compare(lParts(0), aName, True) = 0 Then
                Return Uri.UnescapeDataString(lParts(1).Replace("+", " "))
            End If
        Next
        Return ""
    End Function

    Private Function FindRow(ByVal aColumn As String) As String()
        For Each lRow As String() In m_Rows
            If lRow(0) = aColumn Then Return lRow
        Next
        Return Nothing
    End Function

    ' Returns the player's position in the rows (1 for the first player), or -1 when none matches.
    Private Function FindPlayer(ByVal aColumn As String, ByVal aValue As String) As Integer
        Dim lRow() As String = FindRow(aColumn)
        For i As Integer = 1 To lRow.Length - 1
            If lRow(i) = aValue Then Return i
        Next
        Return -1
    End Function

    Private Function Column(ByVal aIndex As Integer) As String
        Dim lValues(m_Rows.Count - 1) As String
        For i As Integer = 0 To m_Rows.Count - 1
            lValues(i) = m_Rows(i)(aIndex)
        Next
        Return String.Join(vbTab, lValues)
    End Function

    Private Function UnixTime() As String
        Return CLng((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalSeconds).ToString
    End Function

    Private Function PlayerInfo(ByVal aPlayer As Integer) As String
        If aPlayer < 0 Then Return "E" & vbTab & "player not found" & vbLf
        Return "O" & vbLf & "H" & vbTab & "asof" & vbLf & "D" & vbTab & UnixTime() & vbLf & _
            "H" & vbTab & Column(0) & vbLf & "D" & vbTab & Column(aPlayer) & vbLf & "$" & vbLf
    End Function

    Private Function RankInfo(ByVal aPlayer As Integer) As String
        If aPlayer < 0 Then Return "E" & vbTab & "player not found" & vbLf
        Return "O" & vbLf & "H" & vbTab & "Rank" & vbLf & "D" & vbTab & FindRow("Rank")(aPlayer) & vbLf & "$" & vbLf
    End Function

    Private Function AwardsInfo(ByVal aPlayer As Integer) As String
        If aPlayer < 0 Then Return "E" & vbTab & "player not found" & vbLf
        Dim lPid As String = FindRow("pid")(aPlayer)
        Dim lText As New StringBuilder("O" & vbLf & "H" & vbTab & "pid" & vbTab & "nick" & vbTab & "asof" & vbLf & _
            "D" & vbTab & lPid & vbTab & FindRow("nick")(aPlayer) & vbTab & UnixTime() & vbLf & _
            "H" & vbTab & "award" & vbTab & "level" & vbLf)
        For Each lAward As String() In m_Awards
            If lAward(0) = lPid Then lText.Append("D" & vbTab & lAward(1) & vbTab & lAward(2) & vbLf)
        Next
        Return lText.Append("$" & vbLf).ToString
    End Function

End Module
