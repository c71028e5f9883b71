' A dialog that lists active programs with a nonzero catalog id and the given turn-handler flag,
' and pre-checks those that already have an active program-service row for the given MID. The
' constructor stores the turn-handler flag, source program-service id and MID, and Load then fills
' the list from them. On OK, each checked program without a row gets a copy of the source
' program-service pointed at it. Each unchecked program gets a delete call for its own
' program-service id. The dialog then closes with OK.
Option Strict On
Public Class daldelorProgramServiceMultiplier
    Inherits System.Windows.Forms.Form

    Private Const SQL_LOAD_PROGRAMS As String = "SELECT prog_UniId, prog_Name, ISNULL(progserv_UniId, 0) " _
                  & "FROM istProgram    LEFT OUTER JOIN istProgramService ON " _
                  & "progserv_SysActive=1 AND progserv_prog_UniId=prog_UniId AND progserv_MID=@progserv_MID WHERE" & vbTab _
                  & "prog_SysActive=1 AND   " _
                  & " prog_catalog_UniId<>0 AND   " _
                  & " prog_TurnHandler=@prog_TurnHandler " _
                  & " ORDER BY prog_Name"


    ''' <summary>
    ''' Source program-service id, used on OK as the original that the duplicate procedure copies
    ''' for each newly checked program.
    ''' </summary>
    Private myProgServUniId As Integer
    Private myProgServ_MID As Integer
    Private myProgTurnHandler As Boolean

    Public Sub New(ByVal prog_TurnHandler As Boolean, ByVal progserv_UniId As Integer, ByVal progserv_MID As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        myProgServ_MID = progserv_MID
        myProgTurnHandler = prog_TurnHandler
        myProgServUniId = progserv_UniId
        'Add any initialization after the InitializeComponent() call
    End Sub

#Region " Event Handlers "

    Private Sub okBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBtn.Click
        Dim myConnection As SqlClient.SqlConnection = Nothing
        Dim mySqlCommand_delete, mySqlCommand_duplicate As SqlClient.SqlCommand

        Try
            ProgressBar1.Minimum = 0
            ' With N items the bar runs from 0 to N-1 while PerformStep is called N times, so the
            ' last step stays clamped at Maximum. For example, with 3 items the bar reaches 2
            ' after the second item.
            ProgressBar1.Maximum = ProgramCheckedList.Items.Count - 1
            ProgressBar1.Value = 0
            ProgressBar1.Step = 1
            myConnection = New SqlClient.SqlConnection(CaltaVik.Globals.ConnectionString)

            ' Both procedure commands share one connection, opened once before the loop.
            mySqlCommand_delete = New SqlClient.SqlCommand("[istProgramServiceSP_Delete]", myConnection)
            mySqlCommand_delete.CommandType = CommandType.StoredProcedure
            mySqlCommand_delete.Parameters.Add("@Original_progserv_UniId", SqlDbType.Int)
            mySqlCommand_delete.Parameters.Add("@deleteAll", SqlDbType.Bit)

            mySqlCommand_duplicate = New SqlClient.SqlCommand("[istProgramServiceSP_Duplicate]", myConnection)
            mySqlCommand_duplicate.CommandType = CommandType.StoredProcedure
            mySqlCommand_duplicate.Parameters.Add("@progserv_Original_UniId", SqlDbType.Int)
            mySqlCommand_duplicate.Parameters.Add("@set", SqlDbType.NVarChar)

            myConnection.Open()
            For Each myListItem As ProgramListboxItem In ProgramCheckedList.Items
                If ProgramCheckedList.CheckedItems.Contains(myListItem) Then
                    'ha bejelolt es nincs meg a servicebe
                    If myListItem.ProgServUniId = 0 Then
                        mySqlCommand_duplicate.Parameters("@progserv_Original_UniId").Value = myProgServUniId
                        ' The @set value is an SQL assignment fragment built from text. It stamps
                        ' the current time and sets the copy's program id to this item's Id, for
                        ' example "progserv_ts=GETDATE(), progserv_prog_UniId=42".
                        mySqlCommand_duplicate.Parameters("@set").Value = "progserv_ts=GETDATE(), progserv_prog_UniId=" + myListItem.Id.ToString
                        mySqlCommand_duplicate.ExecuteNonQuery()
                    End If
                Else
                    'ha nincs bejelolve es persze meg van (az ujakat nem is tudta bejelolni ugyebar)
                    mySqlCommand_delete.Parameters("@Original_progserv_UniId").Value = myListItem.ProgServUniId
                    mySqlCommand_delete.Parameters("@deleteAll").Value = 1 'igen torolje mindet (csak tobbet nem latszik!!)
                    mySqlCommand_delete.ExecuteNonQuery()
                End If
                ProgressBar1.PerformStep()
            Next

            ' This is reached only if every command succeeded. Otherwise the exception skips it,
            ' Finally closes the connection, and the exception propagates to the caller.
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Finally
            If Not (myConnection.State = ConnectionState.Closed) Then
                myConnection.Close()
            End If
        End Try
    End Sub

    Private Sub daldelorProgramServiceMultiplier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCheckedList()
    End Sub

    Private Sub FillCheckedList()
        Dim myConnection As SqlClient.SqlConnection = Nothing
        Dim mySqlCommand As SqlClient.SqlCommand
        Dim myReader As SqlClient.SqlDataReader

        Try
            myConnection = New SqlClient.SqlConnection(CaltaVik.Globals.ConnectionString)

            mySqlCommand = New SqlClient.SqlCommand(SQL_LOAD_PROGRAMS, myConnection)
            mySqlCommand.Parameters.Add("@prog_TurnHandler", SqlDbType.Bit).Value = myProgTurnHandler
            mySqlCommand.Parameters.Add("@progserv_MID", SqlDbType.Int).Value = myProgServ_MID

            myConnection.Open()
            myReader = mySqlCommand.ExecuteReader()
            Dim myListItem As ProgramListboxItem = Nothing

            While myReader.Read

                ' Column 0 is the program id, 1 the name, and 2 the program-service id or 0. A
                ' positive column 2 means a row already exists, so the item is added checked.
                myListItem = New ProgramListboxItem(myReader.GetInt32(0), myReader.GetString(1), myReader.GetInt32(2))
                If myReader.GetInt32(2) > 0 Then
                    ProgramCheckedList.Items.Add(myListItem, True)
                Else
                    ProgramCheckedList.Items.Add(myListItem, False)
                End If
            End While
            myReader.Close()

        Finally
            If Not (myConnection.State = ConnectionState.Closed) Then
                myConnection.Close()
            End If
        End Try
    End Sub

#End Region


End Class
