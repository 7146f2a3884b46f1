' Synchronizes the local contact and group tables with the web service for the logged-in session.
' The click handler checks the session and that the service is alive. It then times a download of
' the service URL to estimate connection speed, asks for confirmation, closes the other MDI
' children and locks the menus. Finally it starts ClassSynchronize.SynWithServer on a background
' thread through delegate BeginInvoke. Success is reported by the PbSynchVisibility event and
' failure by EndInvoke in the completion callback; both are marshalled back to the UI thread,
' where SynchronisationOver unlocks the UI. DoSychron performs a full synchronization inline as a
' fixed sequence of service and table-adapter calls.
Imports DLLClass

Public Class FormSynchronisation
    ''' <summary>
    ''' Service proxy shared by the click handler and DoSychron; its Url also serves as the download
    ''' target for the speed estimate.
    ''' </summary>
    Private jalnerelWs As DLLClass.JalnerelWebReferences.Service = New DLLClass.JalnerelWebReferences.Service

    ''' <summary>
    ''' Matches the signature of ClassSynchronize.SynWithServer so it can be run with BeginInvoke;
    ''' the Boolean is True when the local copy is master.
    ''' </summary>
    Private Delegate Sub delSyn(ByVal b As Boolean, ByVal sessionLodid As String)
    Private Sub ButtonSynchronization_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSynchronization.Click
        Try

            ' VB string equality treats Nothing and an empty string alike, so both count as not
            ' logged in.
            If MDIJALNEREL.SetSessionLogIN = vbNullString Then
                MessageBox.Show("You Should Log In First", "Jalnerel.com")
            ElseIf jalnerelWs.isAlive(MDIJALNEREL.SetSessionLogIN) = True Then
                Dim dateDebut As DateTime = DateTime.Now
                Dim dataT As Byte()
                Using client As Net.WebClient = New Net.WebClient
                    dataT = client.DownloadData(jalnerelWs.Url)
                End Using
                Dim dateFin As DateTime = DateTime.Now
                Dim DebitBp As Decimal
                ' Bits per second divided by 1000. For example, 250,000 bytes in 2 seconds gives
                ' 2,000,000 / 2 / 1000 = 1000 kbps. If both timestamps are equal, the division
                ' gives infinity, and converting that to Decimal throws into the Catch below.
                DebitBp = ((dataT.Length * 8) / (dateFin - dateDebut).TotalSeconds / 1000)
                Dim res As String = FormatNumber(DebitBp, 2).ToString & "kbps"
                Dim answer = MessageBox.Show("Your internet Connetion Speed is:" & res & ControlChars.NewLine & "Synchronization with server may take some time..." & ControlChars.NewLine & "Are you sure you want to synchronize date with the server.", "Jalnerel.com", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If answer = MsgBoxResult.Yes Then
                    ' Every MDI child whose Name differs from this form's Name is closed before
                    ' the sync starts.
                    For Each f As Form In MDIJALNEREL.MdiChildren

                        If f.Name <> Me.Name Then
                            f.Close()
                        End If
                    Next
                    MDIJALNEREL.MenuStrip1.Enabled = False
                    MDIJALNEREL.ToolStrip1.Enabled = False
                    PBSynchronization.Visible = True
                    LabelSynchronAlert.Visible = True
                    ' The form stays on top but disabled, so it remains visible yet unusable until
                    ' SynchronisationOver re-enables it.
                    Me.TopMost = True
                    Me.Enabled = False
                    Dim b As Boolean = False
                    ' The radio button chooses the direction: checked means local data is master.
                    If RBLocalMaster.Checked Then b = True
                    Dim c As DLLClass.ClassSynchronize = New DLLClass.ClassSynchronize
                    Dim synchronizeDel As delSyn = New delSyn(AddressOf c.SynWithServer)
                    ' The handler is attached before BeginInvoke so the completion event cannot be
                    ' raised before anyone listens; each click uses a new ClassSynchronize.
                    AddHandler c.PbSynchVisibility, AddressOf PbVisibleFinal
                    ' The call returns at once; the UI stays locked until PbSynchVisibility is
                    ' raised, or until SynchronisationEnded reports a failure.
                    synchronizeDel.BeginInvoke(b, MDIJALNEREL.SetSessionLogIN, AddressOf SynchronisationEnded, synchronizeDel)
                End If
            End If

        Catch ex As Exception
            ' Catches only failures from the synchronous part (session check, download, speed
            ' calculation); errors from the background work arrive through SynchronisationEnded
            ' instead.
            MessageBox.Show(ex.Message, "Jalnerel.com")


        End Try
    End Sub
    ''' <summary>
    ''' Runs on the background thread when SynWithServer returns. EndInvoke rethrows any exception
    ''' it raised; on success this does nothing, because success is reported by the event.
    ''' </summary>
    Private Sub SynchronisationEnded(ByVal ia As IAsyncResult)
        Try
            CType(ia.AsyncState, delSyn).EndInvoke(ia)
        Catch ex As Exception
            ' SynchronisationOver touches controls, so the failure message is posted to the UI
            ' thread rather than called here.
            Me.BeginInvoke(New delSynFailed(AddressOf SynchronisationOver), ex.Message)
        End Try
    End Sub
    Private Delegate Sub delSynFailed(ByVal message As String)
    ''' <summary>
    ''' Handles PbSynchVisibility, which may be raised off the UI thread, so the success path is
    ''' posted through BeginInvoke.
    ''' </summary>
    Private Sub PbVisibleFinal()
        Dim showFinished As New DelDoSynch(AddressOf pbVisible)
        Me.BeginInvoke(showFinished)

    End Sub

    Private Sub pbVisible()
        SynchronisationOver("Succefully Synchronized With Jalnerel Server!")
    End Sub

    ''' <summary>
    ''' Undoes every lock set in the click handler, then shows the message; it must run on the UI
    ''' thread.
    ''' </summary>
    Private Sub SynchronisationOver(ByVal message As String)
        Me.Enabled = True
        MDIJALNEREL.MenuStrip1.Enabled = True
        MDIJALNEREL.ToolStrip1.Enabled = True
        PBSynchronization.Visible = False
        LabelSynchronAlert.Visible = False
        MessageBox.Show(message, "Jalnerel.com")
    End Sub
    Private Delegate Sub delPB()
    Private Delegate Sub DelDoSynch()
    ''' <summary>
    ''' Runs the whole synchronization in sequence. It handles deletions, uploads rows with no
    ''' server id and writes the returned server ids back, and downloads the server copy into mirror
    ''' tables. It then merges according to the master choice, exchanges contact-group links and
    ''' finally uploads the full phone book.
    ''' </summary>
    Private Sub DoSychron()
        Dim ServerIdList As String
        Dim ServerIdGroupList As String
        Dim synchCls As DLLClass.DBAddTables
        Dim deletedGroupTable As New jalnerel.jalnereldsTableAdapters.DeletedGroupTableAdapter
        Dim contactAdapter As jalnerel.jalnereldsTableAdapters.DeletedcontactTableAdapter
        contactAdapter = New jalnerel.jalnereldsTableAdapters.DeletedcontactTableAdapter
        Dim deletedContactGroupTable As jalnerel.jalnereldsTableAdapters.DeletedContactGroupTableAdapter
        deletedContactGroupTable = New jalnerel.jalnereldsTableAdapters.DeletedContactGroupTableAdapter
        If RBLocalMaster.Checked Then
            'delete From web
            Dim listServerIdDeletedContact As String = String.Empty
            Dim deletedContactDT As jalnerelds.DeletedcontactDataTable
            deletedContactDT = New jalnerelds.DeletedcontactDataTable
            deletedContactDT = contactAdapter.GetData()
            For Each drr As jalnerelds.DeletedcontactRow In deletedContactDT.Rows
                ' The server ids form a comma list closed with "-1", so it is never empty; for
                ' example, ids 5 and 9 give "5,9,-1" and no rows give just "-1".
                listServerIdDeletedContact &= Nothing + CType(drr.Serverid, String) + ","
            Next
            listServerIdDeletedContact &= Nothing + "-1"
            Dim listServerIdDeletedGroup As String = String.Empty
            Dim deletedGroupDT As jalnerelds.DeletedGroupDataTable
            deletedGroupDT = New jalnerelds.DeletedGroupDataTable
            deletedGroupDT = deletedGroupTable.GetData()
            For Each drr As jalnerelds.DeletedGroupRow In deletedGroupDT.Rows
                listServerIdDeletedGroup &= Nothing + CType(drr.Serverid, String) + ","
            Next

            listServerIdDeletedGroup &= Nothing + "-1"
            Dim listServerIdDeletedContactGroup As String = String.Empty
            Dim deletedContactGroupDT As jalnerelds.DeletedContactGroupDataTable
            deletedContactGroupDT = New jalnerelds.DeletedContactGroupDataTable
            deletedContactGroupDT = deletedContactGroupTable.GetData()
            For Each drr As jalnerelds.DeletedContactGroupRow In deletedContactGroupDT.Rows
                listServerIdDeletedContactGroup &= Nothing + CType(drr.ServerContactGroupID, String) + ","
            Next

            listServerIdDeletedContactGroup &= Nothing + "-1"

            ' In local-master mode, locally recorded deletions are pushed to the server together
            ' with the session.
            jalnerelWs.DeleteContact_Group(listServerIdDeletedGroup, listServerIdDeletedContact, listServerIdDeletedContactGroup, MDIJALNEREL.SetSessionLogIN, "YOUR_SERVICE_KEY")
        Else
            'clear local
            deletedContactGroupTable.DeleteQuery()
            deletedGroupTable.DeleteALL()
            contactAdapter.DeleteALL()
        End If

        '***************Save Contact no sevrid with its groups*************
        Dim mireraTable As jalnerelds.MIRERA_ContactsDataTable
        Dim ds As DataSet = New DataSet
        mireraTable = New jalnerelds.MIRERA_ContactsDataTable

        Dim mireraContact As mirera_contact
        mireraContact = New mirera_contact
        Dim mireraGroup As mirera_group = New mirera_group
        Dim groupTable As New jalnerelds.grouptableDataTable

        Dim mireraAda As jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter

        mireraAda = New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        ' Loads only contacts whose server id is empty, which are those the server has not seen
        ' yet.
        mireraAda.FillByServerIdEmpty(mireraTable)

        ds.Tables.Add(mireraTable)

        groupTable = mireraGroup.GetDataNoneServerId()
        ds.Tables.Add(groupTable)

        jalnerelWs.SaveAppContacts(ds, "YOUR_SERVICE_KEY")
        'update sevrerid
        ServerIdList = String.Empty
        ServerIdGroupList = String.Empty
        ' The server id lists are written back locally so that uploaded rows gain their server
        ' ids.
        ServerIdList = jalnerelWs.returnAllServerID(MDIJALNEREL.SetSessionLogIN, "YOUR_SERVICE_KEY")
        ServerIdGroupList = jalnerelWs.returnAllGroupServerID(MDIJALNEREL.SetSessionLogIN, "YOUR_SERVICE_KEY")
        synchCls = New DLLClass.DBAddTables
        synchCls.UpdateServerid(ServerIdList)
        synchCls.UpdategroupServerid(ServerIdGroupList)

        If RBLocalMaster.Checked = True Then
            ' The tables must be detached first, because a DataTable already in a DataSet cannot
            ' be added again; rows still lacking a server id are then sent a second time.
            ds.Tables.Clear()
            mireraTable.Clear()
            mireraAda.FillByServerIdEmpty(mireraTable)

            ds.Tables.Add(mireraTable)

            groupTable.Clear()
            groupTable = mireraGroup.GetDataNoneServerId()
            ds.Tables.Add(groupTable)

            jalnerelWs.SaveAppContacts(ds, "YOUR_SERVICE_KEY")
        Else
            ' In server-master mode, local rows are removed using the returned server id lists.
            synchCls.DeleteContactByServerId(ServerIdList)
            synchCls.DeleteGroupByServerId(ServerIdGroupList)

        End If


        Dim ds2 As DataSet = New DataSet

        Dim dt2 As DataTable = New DataTable
        Dim dtGroup As DataTable = New DataTable
        Dim dt3 As DataTable = New DataTable
        ds2 = jalnerelWs.GetContacts(MDIJALNEREL.SetSessionLogIN, "YOUR_SERVICE_KEY")
        ' Only tables 0 (contacts) and 2 (groups) of the GetContacts result are used here.
        dt2 = ds2.Tables(0)
        dtGroup = ds2.Tables(2)
        '****************************************************************************
        'update server contact DB
        '(update server contact)
        '************************************************************************************
        Dim contactDLLSYnch As DLLClass.Mirera_ServerContactsSynBLL
        contactDLLSYnch = New DLLClass.Mirera_ServerContactsSynBLL
        ' Each mirror table is replaced wholesale, emptied and then refilled from the server data.
        contactDLLSYnch.DeleteAll()
        contactDLLSYnch.InsertServerContactTable(dt2)
        '***************************
        'update server group
        '*******************
        Dim groupTablesync As DLLClass.Mirera_ServerContactGroupSyncBLL
        groupTablesync = New DLLClass.Mirera_ServerContactGroupSyncBLL
        groupTablesync.DeleteAll()
        groupTablesync.insertServerGroup(dtGroup)
        If RBLocalMaster.Checked = False Then
            synchCls.UpdateServerMaster()
            synchCls.SetAllServerIdInContact()
        Else '(local master)
            ' This branch runs only in local-master mode, where UpdateAppMaster runs before the
            ' same two steps used in server-master mode.
            If RBLocalMaster.Checked = True Then
                synchCls.UpdateAppMaster()
                synchCls.UpdateServerMaster()
                synchCls.SetAllServerIdInContact()
            End If
        End If
        Dim dsSendGroupUn As DataSet = New DataSet
        Dim dsGroupsaved As DataSet = New DataSet
        ' The prepared contact-group links are sent, and table 0 of the reply replaces the local
        ' link mirror.
        dsSendGroupUn.Tables.Add(synchCls.PrepareContactGroup)
        dsGroupsaved = jalnerelWs.SaveAppContactGoup(dsSendGroupUn, "YOUR_SERVICE_KEY")
        dt3 = dsGroupsaved.Tables(0)
        Dim contactSevGroup As DLLClass.Mirera_ServerContactGroupContactSync
        contactSevGroup = New DLLClass.Mirera_ServerContactGroupContactSync
        contactSevGroup.DeleteAll()
        contactSevGroup.InsertContactGroup(dt3)

        synchCls.UpdateContactGroup()

        'save the sync 
        Dim updatePB As DataSet = New DataSet

        ' The complete local group and contact data is sent as the final phone book.
        updatePB.Tables.Add(mireraGroup.Adapter.GetDataByAllData)
        updatePB.Tables.Add(mireraContact.Adapter.GetDataByAllData)

        jalnerelWs.UpdatePhoneBook(updatePB, MDIJALNEREL.SetSessionLogIN, "YOUR_SERVICE_KEY")
        PBSynchronization.Visible = False
        MessageBox.Show("Synchronization Succefully!", "jalnerel.com")

    End Sub

End Class
