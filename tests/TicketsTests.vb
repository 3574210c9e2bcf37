Imports kartrisTicketsDataTableAdapters

''' <summary>Support tickets through TicketsTblAdptr, from the tests' own users (95001, 95002) and
''' tickets (95101-95103); an output parameter, NULL parameters and a MariaDB error through the stand-in.</summary>
Public Class TicketsTests
    Implements IDisposable

    ''' <summary>
    ''' The fixed IDs are inserted explicitly. T1 to T3 are contiguous, so BETWEEN in Dispose and
    ''' the range in Ids cover exactly these three tickets.
    ''' </summary>
    Private Const Alice As Integer = 95001, Bob As Integer = 95002
    Private Const T1 As Long = 95101, T2 As Long = 95102, T3 As Long = 95103

    ''' <summary>Runs the adapter's own reply command (its only one with output parameters).</summary>
    Private Class TicketReplies
        Inherits TicketsTblAdptr
        ''' <summary>
        ''' Sets message ID, ticket ID and language at positions 1 to 3, then reads positions 1 and
        ''' 2 back after the run. Either ID may go in as DBNull and come back filled by the command.
        ''' </summary>
        Public Function Reply(msgId As Object, ticketId As Object, langId As Integer) As Object()
            Dim cmd = CommandCollection(4)
            cmd.Parameters(1).Value = msgId
            cmd.Parameters(2).Value = ticketId
            cmd.Parameters(3).Value = langId
            ' The command's own connection is opened here and closed in Finally even when
            ' ExecuteNonQuery throws, which the error test depends on.
            cmd.Connection.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                cmd.Connection.Close()
            End Try
            Return {cmd.Parameters(1).Value, cmd.Parameters(2).Value}
        End Function
    End Class

    Public Sub New()
        ' Clears leftovers from an interrupted run before inserting fixed IDs.
        Dispose()
        Db.Exec("INSERT INTO tblKartrisUsers (U_ID, U_Username, U_EmailAddress) VALUES (@p0, 'alice', 'alice@tickets.test'), (@p1, 'bob', 'bob@tickets.test')", Alice, Bob)
        Dim add = "INSERT INTO tblKartrisSupportTickets (TIC_ID, TIC_U_ID, TIC_CreateDate, TIC_Title, TIC_ExtArtNo, TIC_Message, TIC_Replied, TIC_Status, TIC_LangID, TIC_AssignedID, TIC_TypeID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)"
        ' T1 is open, unreplied, language 1, assignee 2, type 3. T2 is replied, language 1,
        ' assignee 4, type 1. T3 is closed ("c"), language 2, assignee 2, type 3. Every search
        ' case below follows from these values.
        Db.Exec(add, T1, Alice, New Date(2025, 1, 1), "Printer jams", "A-1", "The printer jams on page 2", False, "o", 1, 2, 3)
        Db.Exec(add, T2, Alice, New Date(2025, 1, 2), "Invoice copy", Nothing, "Please send my invoice", True, "o", 1, 4, 1)
        Db.Exec(add, T3, Bob, New Date(2025, 1, 3), "Refund", Nothing, "My printer arrived broken", False, "c", 2, 2, 3)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Messages are deleted before tickets, and tickets before users, the reverse of how they
        ' refer to each other.
        Db.Exec("DELETE FROM tblKartrisSupportTicketMessages WHERE STM_TicketID BETWEEN @p0 AND @p1", T1, T3)
        Db.Exec("DELETE FROM tblKartrisSupportTickets WHERE TIC_ID BETWEEN @p0 AND @p1", T1, T3)
        Db.Exec("DELETE FROM tblKartrisUsers WHERE U_ID IN (@p0, @p1)", Alice, Bob)
    End Sub

    ''' <summary>The IDs of the tests' own tickets in a result, in its order.</summary>
    Private Shared Function Ids(t As DataTable) As Long()
        ' Other tickets in the database are dropped while the result's own order is kept, so the
        ' assertions check the adapter's ordering.
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CLng(r("TIC_ID"))).Where(Function(i) i >= T1 AndAlso i <= T3).ToArray()
    End Function

    <Fact>
    Public Sub AllAndUnansweredTickets()
        Dim all = New TicketsTblAdptr()._GetData()
        ' Newest first by create date: T3 (3 Jan), T2, then T1.
        Assert.Equal({T3, T2, T1}, Ids(all))
        Dim row = all.Rows.Cast(Of DataRow)().First(Function(r) CLng(r("TIC_ID")) = T1)
        Assert.Equal("alice", row("U_Username"))
        Assert.Equal("Printer jams", row("TIC_Title"))
        Assert.Equal("A-1", row("TIC_ExtArtNo"))
        Assert.Equal(New Date(2025, 1, 1), row("TIC_CreateDate"))
        Assert.Equal(False, row("TIC_Replied"))
        Assert.Equal("o", row("TIC_Status"))
        ' Unanswered: not replied and not closed.
        Assert.Equal({T1}, Ids(New TicketsTblAdptr()._GetSummary()))
    End Sub

    <Fact>
    Public Sub DetailsByIDAndByUser()
        Dim a As New TicketsTblAdptr()
        Dim one = a._GetDetailsByID(T2)
        Assert.Equal({T2}, Ids(one))
        Assert.Equal("Please send my invoice", one.Rows(0)("TIC_Message"))
        Assert.Equal(True, one.Rows(0)("TIC_Replied"))
        Assert.Equal({T3}, Ids(a.GetDetailsByID(T3, Bob)))
        ' With a user ID, a ticket that belongs to another user gives no row.
        Assert.Empty(Ids(a.GetDetailsByID(T3, Alice)))
        Assert.Equal({T2, T1}, Ids(a.GetByUserID(Alice)))
        Assert.Equal({T3}, Ids(a.GetByUserID(Bob)))
    End Sub

    <Fact>
    Public Sub SearchByKeywordLanguageAssigneeTypeAndStatus()
        Dim a As New TicketsTblAdptr()
        ' "printer" matches T1's title "Printer jams" and T3's message, so case does not matter.
        ' T2 contains neither.
        Assert.Equal({T3, T1}, Ids(a._SearchTickets("printer", Nothing, Nothing, Nothing, Nothing)))
        ' Language 1 drops T3, which is in language 2.
        Assert.Equal({T1}, Ids(a._SearchTickets("printer", 1S, Nothing, Nothing, Nothing)))
        ' Assignee 2 with type 3 matches T1 and T3, whatever their status or language.
        Assert.Equal({T3, T1}, Ids(a._SearchTickets(Nothing, Nothing, 2S, 3S, Nothing)))
        Assert.Equal({T3}, Ids(a._SearchTickets(Nothing, Nothing, Nothing, Nothing, "c")))
        ' All five filters together leave only T2.
        Assert.Equal({T2}, Ids(a._SearchTickets("invoice", 1S, 4S, 1S, "o")))
        Assert.Empty(Ids(a._SearchTickets("nothing like this", Nothing, Nothing, Nothing, Nothing)))
    End Sub

    <Fact>
    Public Sub NullParametersMatchEveryTicket()
        ' When every parameter is Nothing, none of the filters applies.
        Assert.Equal({T3, T2, T1}, Ids(New TicketsTblAdptr()._SearchTickets(Nothing, Nothing, Nothing, Nothing, Nothing)))
    End Sub

    <Fact>
    Public Sub ReplyHandsBackItsOutputParameters()
        Dim a As New TicketReplies()
        ' Given only the ticket, the command creates a message, returns its positive ID, and
        ' leaves the ticket ID as passed.
        Dim first = a.Reply(DBNull.Value, CInt(T1), 1)
        Assert.Equal(CInt(T1), first(1))
        Assert.True(CInt(first(0)) > 0)
        ' Given only the message, the reply finds its ticket.
        Dim second = a.Reply(first(0), DBNull.Value, 1)
        Assert.Equal(CInt(T1), second(1))
        ' The second message gets a larger ID than the first.
        Assert.True(CInt(second(0)) > CInt(first(0)))
        ' After the replies T1 is marked replied. T2 was already replied and T3 is closed, so none
        ' of these tickets remains unanswered.
        Assert.Equal(True, a._GetDetailsByID(T1).Rows(0)("TIC_Replied"))
        Assert.Empty(Ids(a._GetSummary()))
    End Sub

    <Fact>
    Public Sub MariaDbErrorReachesTheCaller()
        ' A reply to an unknown message has no ticket: MariaDB refuses the NULL ticket ID.
        Dim ex = Assert.Throws(Of System.Data.SqlClient.SqlException)(Function() New TicketReplies().Reply(-1, DBNull.Value, 1))
        ' The SqlException message carries the column name from the MariaDB error text.
        Assert.Contains("STM_TicketID", ex.Message)
    End Sub

End Class
