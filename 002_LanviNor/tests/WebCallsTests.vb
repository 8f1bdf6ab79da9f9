Imports Xunit
Imports Res = LanviNor.My.Resources

''' <summary>The portal calls (clsDalmevelWebCalls) against the portal stand-in.</summary>
Public Class WebCallsTests

    ''' <summary>
    ''' Clears stored values before each test, because GetAccountInfo and GetMeetingBody read the
    ''' stored account.
    ''' </summary>
    Public Sub New()
        Stored.Clear()
    End Sub

    <Fact>
    Public Sub LoginFollowsRedirectsOnTheSameHostOnly()
        Using portal As New Portal("version=2.3", Portal.Account), calls As New clsDalmevelWebCalls()
            Dim server As String = portal.Address & "/moved"
            Assert.True(calls.LogIn("jsmith", "secret", server))
            Assert.Equal(portal.Address & "/services/v1_1/DalmevelPortalUserService", server)
            Assert.False(String.IsNullOrEmpty(calls.Pak))

            Assert.False(calls.LogIn("jsmith", "wrong", portal.Address))
            Assert.Equal(Res.UserAuthFailed, calls.LastError)

            ' When the same portal is reached as "localhost", the redirect is not followed: the
            ' login fails with WrongServerAddress and the address stays as passed.
            server = "http://localhost:" & portal.Port & "/moved"
            Assert.False(calls.LogIn("jsmith", "secret", server))
            Assert.Equal(Res.WrongServerAddress, calls.LastError)
            Assert.Equal("http://localhost:" & portal.Port & "/moved", server)
        End Using
        Using calls As New clsDalmevelWebCalls()
            ' Nothing listens on port 1, which gives the same WrongServerAddress.
            Assert.False(calls.LogIn("jsmith", "secret", "http://127.0.0.1:1"))
            Assert.Equal(Res.WrongServerAddress, calls.LastError)
        End Using
    End Sub

    <Fact>
    Public Sub ScheduledRoomFeatureIsReadFromThePortal()
        ' Only "scheduledRoom=on" gives True; with "#" as the feature line, LastError also reports
        ' that the feature is unsupported.
        For Each feature As String In {"scheduledRoom=on", "scheduledRoom=off", "#"}
            Using portal As New Portal("version=2.3", feature, Portal.Account), calls As New clsDalmevelWebCalls()
                Assert.Equal(feature = "scheduledRoom=on", calls.HasScheduledRoomFeature("jsmith", "secret", portal.Address))
                If feature = "#" Then Assert.Equal(Res.ScheduledRoomFeatureNotSupported, calls.LastError)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AccountInfoAndANewRoomURLForAnEmptyRoom()
        ' There are two accounts. With anne stored, the calls without arguments use her account,
        ' and her empty room URL reads back as "".
        Using portal As New Portal("version=2.3", Portal.Account, "account=anne|pw|102|5002|Anne's room||")
            Stored.SetAccount(portal.Address, "anne", "pw")
            Using calls As New clsDalmevelWebCalls()
                Assert.True(calls.GetAccountInfo())
                Assert.Equal(102L, calls.EntityID)
                Assert.Equal("5002", calls.EntityExtension)
                Assert.Equal("Anne's room", calls.EntityDescription)
                Assert.Equal("", calls.RoomURL)

                ' CreateRoomURL gives anne a room, which shows only after GetAccountInfo is called
                ' again.
                calls.CreateRoomURL()
                Assert.True(calls.GetAccountInfo())
                Assert.StartsWith(portal.Address & "/join/", calls.RoomURL)
            End Using
            Using calls As New clsDalmevelWebCalls()
                ' Nothing for all three arguments falls back to the stored account; given values
                ' override it, here yielding jsmith's URL and PIN.
                Assert.True(calls.GetAccountInfo(Nothing, Nothing, Nothing))
                Assert.True(calls.GetAccountInfo("jsmith", "secret", portal.Address))
                Assert.Equal("http://127.0.0.1/join/jsmith", calls.RoomURL)
                Assert.Equal("1234", calls.RoomPIN)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MeetingBodyComesFromGetInviteContentFromPortal22On()
        ' "Portal 2.2" is served through GetInviteContentRequest, and "Portal 2.1.9(3)" through
        ' the /ui/invite_content.ajax page; the body is the same either way. Requests holds the
        ' lines the portal printed.
        For Each version As String In {"Portal 2.2", "Portal 2.1.9(3)"}
            Using portal As New Portal("version=" & version, Portal.Account)
                Stored.SetAccount(portal.Address)
                Using calls As New clsDalmevelWebCalls()
                    Assert.True(calls.GetMeetingBody())
                    Assert.Equal("Join my Dalmevel meeting: http://127.0.0.1/join/jsmith" & vbLf & "Extension: 5001" & vbLf & "PIN: 1234", calls.BodyText)
                End Using
                Assert.Equal(version = "Portal 2.2", portal.Requests.Contains("GetInviteContentRequest"))
                Assert.Equal(version <> "Portal 2.2", portal.Requests.Any(Function(line) line.Contains("/ui/invite_content.ajax")))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ScheduledRoomGetsAPinOnlyWhenAsked()
        Using portal As New Portal("version=2.3", "scheduledRoom=on", Portal.Account)
            Stored.SetAccount(portal.Address)
            Using calls As New clsDalmevelWebCalls()
                ' A scheduled room gets an extension of 5001 plus four digits; True adds a PIN
                ' line and False leaves it out.
                Assert.True(calls.CreateScheduledRoom(True))
                Assert.Matches("^Join my Dalmevel meeting: http://127\.0\.0\.1:\d+/join/\w+\nExtension: 5001\d{4}\nPIN: \d{4}$", calls.BodyText)
                Assert.True(calls.CreateScheduledRoom(False))
                Assert.DoesNotContain("PIN", calls.BodyText)
            End Using
        End Using
    End Sub

End Class
