' Loads groups and their member contacts from the local data classes and reports them to listeners
' through events, and runs a two-way synchronisation of contacts, groups and their links with the
' web service. setgroup walks each group, announcing it and then calling setGroupContact, which
' raises one event per contact and a final count update for the group. SynWithServer works in two
' modes: with islocal True local data leads, and otherwise server data leads. It sends pending
' deletions and new records, pulls server data into lookup tables, reconciles through DBAddTables
' and pushes the result back. PbSynchVisibility fires only after a run with no exception.
Imports DLLClass.JalnerelWebReferences

Public Class ClassSynchronize

    ''' <summary>
    ''' Passed as the last argument of every web service call made in this class.
    ''' </summary>
    Private Const encrip As String = "YOUR_SERVICE_KEY"

    ''' <summary>
    ''' Listeners get these events only through the protected On-style methods below, which derived
    ''' classes can also call.
    ''' </summary>
    Public Event updategroupcount(ByVal GroupName As String, ByVal Groupid As String)
    Public Event SetNewGroup(ByVal groupname As String, ByVal groupid As String)
    Public Event setcontactrow(ByVal contactstr As String, ByVal groupnode As String, ByVal contactid As String)
    Public Event PbSynchVisibility()
    Protected Sub ongroupFound(ByVal groupname As String, ByVal GroupId As String)
        RaiseEvent SetNewGroup(groupname, GroupId)
    End Sub
    Protected Sub oncontactfound(ByVal contactstr As String, ByVal groupnode As String, ByVal contactid As String)
        RaiseEvent setcontactrow(contactstr, groupnode, contactid)
    End Sub
    Protected Sub UpdateGroup(ByVal GroupName As String, ByVal Groupid As String)
        RaiseEvent updategroupcount(GroupName, Groupid)
    End Sub
    Protected Sub changeVisibility()
        RaiseEvent PbSynchVisibility()
    End Sub
    ''' <summary>
    ''' Announces each group with a "(Please Wait...)" suffix before loading its members, so a
    ''' listener can create the group node first and attach contact rows to it. setGroupContact
    ''' later replaces the label with the final count. Any exception ends the loop silently, leaving
    ''' the remaining groups unannounced.
    ''' </summary>
    Public Sub setgroup()
        Try
            Dim groupds As New mourseds.grouptableDataTable
            Dim groupcontrol As New mirera_group
            Dim nd As Double = 0
            groupds = groupcontrol.getgroupsname

            Dim cont As New mourseds.contactgroupDataTable
            Dim contgroupcontrol = New mirera_contactgroup
            Dim rowindex As Integer = 0
            If groupds.Count > 0 Then
                For Each gp As mourseds.grouptableRow In groupds
                    rowindex = cont.Rows.Count
                    Dim groupname = gp("groupname").ToString & "(Please Wait...)"
                    Dim groupidStr As String = gp.idgroup.ToString
                    ' The announced name carries the suffix, but the plain name is passed on below
                    ' so the count label is built without it.
                    ongroupFound(groupname, groupidStr)
                    setGroupContact(gp.idgroup, groupidStr, gp("groupname").ToString)
                Next

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Raises setcontactrow for each contact linked to the group and then one updategroupcount. The
    ''' label is built as name plus count, so a group "Family" with three link rows becomes
    ''' "Family(3)" and an empty group becomes "Family(0)".
    ''' </summary>
    Public Sub setGroupContact(ByVal idgroup As Integer, ByVal passnode As String, ByVal groupname As String)
        Try

            Dim cont As New mourseds.contactgroupDataTable
            Dim contgroupcontrol As New mirera_contactgroup
            Dim ContsDs As New mourseds.MIRERA_ContactsDataTable
            Dim contro As New mirera_contact
            Dim cr As mourseds.contactgroupRow
            cont = contgroupcontrol.getcontactgroup(idgroup)
            Dim nd As Integer = 0
            If cont.Rows.Count > 0 Then
                For Each cr In cont
                    ' The link row's linkidcontact must parse as an integer. A value that doesn't
                    ' parse throws, and the catch below then drops the group's count update.
                    ContsDs = contro.getcontactbyId(CInt(cr("linkidcontact").ToString()))
                    ' A link row whose contact no longer exists is skipped, so the remaining
                    ' members still load and the group still gets its count update.
                    If ContsDs.Rows.Count = 0 Then
                        Continue For
                    End If
                    Dim crc As mourseds.MIRERA_ContactsRow = ContsDs(0)
                    Dim idcontact As String = crc.ContactID
                    ' Builds the display text as first name, space, last name, then the mobile in
                    ' angle brackets. For example "Ann", "Lee" and "555" give "Ann Lee<555>". The
                    ' integer group id is converted to the string groupnode parameter.
                    oncontactfound(String.Format("{0}<{1}>", crc("contactFname").ToString & " " & crc("contactlname").ToString, crc("ContactMobile").ToString), idgroup, idcontact)
                    nd += 1
                Next
                ' The number shown counts every link row, including any skipped above, rather than
                ' nd.
                UpdateGroup(groupname & "(" & cont.Rows.Count & ")", idgroup)
            Else
                UpdateGroup(groupname & "(" & 0 & ")", idgroup)
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Runs the whole sync in a fixed order: deletions, sending new local records, fetching server
    ''' ids, pulling server contacts and groups into lookup tables, reconciling masters, exchanging
    ''' contact-group links, and finally uploading the full local phone book. Each step relies on
    ''' the lookup tables and server ids written by the steps before it.
    ''' </summary>
    Public Sub SynWithServer(ByVal islocal As Boolean, ByVal sessionLogId As String)
        Dim mystr As String
        Dim conserver As String
        Dim myds As DataSet
        Dim addNewContact As DBAddTables

        Dim syncserver As Boolean = True

        Try
            Dim sdata As New mourseds.DeletedContactGroupDataTable
            Dim mywebservice As New DLLClass.JalnerelWebReferences.Service
            Dim daoDeletedGroup As New jalnerel.jalnereldsTableAdapters.DeletedGroupTableAdapter
            Dim daoDeletedContact As New jalnerel.jalnereldsTableAdapters.DeletedcontactTableAdapter
            Dim daoDeletedContactGroup As New jalnerel.jalnereldsTableAdapters.DeletedContactGroupTableAdapter


            If islocal = True Then
                Dim delcontactstr As String = String.Empty
                Dim deletedContacts As New mourseds.DeletedcontactDataTable
                deletedContacts = daoDeletedContact.GetData

                ' Each deletion list is the server ids joined by commas and closed with "-1". Ids
                ' 5 and 9 give "5,9,-1", and no rows gives just "-1", so the service never
                ' receives an empty string.
                For Each rowds As mourseds.DeletedcontactRow In deletedContacts.Rows
                    delcontactstr &= rowds.Serverid & ","
                Next
                delcontactstr &= "-1"

                Dim delgroupstr As String = String.Empty
                Dim deletedGroups As New mourseds.DeletedGroupDataTable
                deletedGroups = daoDeletedGroup.GetData
                For Each rowgr As mourseds.DeletedGroupRow In deletedGroups.Rows
                    delgroupstr &= rowgr.Serverid & ","
                Next
                delgroupstr &= "-1"
                Dim delcontactgroupstr As String = String.Empty

                sdata = daoDeletedContactGroup.GetData
                For Each rowcg As mourseds.DeletedContactGroupRow In sdata.Rows
                    delcontactgroupstr &= rowcg.ServerContactGroupID & ","
                Next

                delcontactgroupstr &= "-1"

                mywebservice.DeleteContact_Group(delgroupstr, delcontactstr, delcontactgroupstr, sessionLogId, encrip)

            Else

            End If
            ' The local deletion logs are cleared in both modes, after they have been sent in
            ' local mode. A failure here is ignored so the sync carries on.
            Try
                daoDeletedContactGroup.DeleteQuery()
                daoDeletedGroup.DeleteALL()
                daoDeletedContact.DeleteALL()
            Catch ex As Exception

            End Try
            '========================================================================
            '                       Sending Appcontact To the Server
            '========================================================================
            Dim objdsapp As New DataSet
            Dim contapptable As New mourseds.MIRERA_ContactsDataTable
            Dim conapp As New mirera_contact
            Dim groupapp As New mirera_group
            Dim grouptable As New mourseds.grouptableDataTable
            Dim daoapp As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
            ' Only contacts and groups that have no server id yet are sent, so records already
            ' known to the server are not duplicated.
            daoapp.FillByServerIdEmpty(contapptable)
            objdsapp.Tables.Add(contapptable)
            grouptable = groupapp.GetDataNoneServerId

            objdsapp.Tables.Add(grouptable)
            mywebservice.SaveAppContacts(objdsapp, encrip)

            mystr = String.Empty
            conserver = String.Empty
            mystr = mywebservice.returnAllServerID(sessionLogId, encrip)

            conserver = mywebservice.returnAllGroupServerID(sessionLogId, encrip)
            addNewContact = New DBAddTables
            If islocal = True Then
                ' Stores the server ids just assigned back into the local rows. The second send
                ' below then refills the tables from the updated data.
                addNewContact.UpdateServerid(mystr)
                addNewContact.UpdategroupServerid(conserver)
            End If
            '=============================================================================
            ' This Sending data
            '===========================================================================
            If islocal = True Then
                objdsapp.Tables.Clear()
                contapptable.Clear()
                daoapp.FillByServerIdEmpty(contapptable)
                objdsapp.Tables.Add((contapptable))
                grouptable.Clear()
                grouptable = groupapp.GetDataNoneServerId

                objdsapp.Tables.Add((grouptable))
                mywebservice.SaveAppContacts(objdsapp, encrip)
            Else
                ' In server-led mode, local contacts and groups are deleted according to the
                ' server id lists returned above.
                addNewContact.DeleteContactByServerId(mystr)
                addNewContact.DeleteGroupByServerId(conserver)
            End If

            ' First saving contacts in phone
            Dim objds1 As New DataSet
            Dim mycontactdt As New DataTable
            Dim mygroupdt As New DataTable
            Dim objdsgetcontact As New DataTable
            objds1 = mywebservice.GetContacts(sessionLogId, encrip)
            ' The GetContacts result must hold at least three tables, with contacts at index 0 and
            ' groups at index 2.
            mycontactdt = objds1.Tables(0)
            mygroupdt = objds1.Tables(2)
            ' get all contacts from server and put it in new table
            Dim serverContactTable As New Mirera_ServerContactsSynBLL
            ' delete all serverLookuptable
            serverContactTable.DeleteAll()
            '  add all new contacts
            serverContactTable.InsertServerContactTable(mycontactdt)
            Dim myservergroupTable As New Mirera_ServerContactGroupSyncBLL
            myservergroupTable.DeleteAll()
            myservergroupTable.insertServerGroup(mygroupdt)
            ' This situation depends on if local update master system else we depend on existing of server id.
            If islocal = False Then
                addNewContact.UpdateServerMaster()
                addNewContact.SetAllServerIdInContact()
            Else
                ' syncserver is always True here, so this check passes whenever islocal is True.
                ' The app master is updated before the server master, and server ids are set on
                ' contacts last.
                If islocal = syncserver Then
                    addNewContact.UpdateAppMaster()
                    addNewContact.UpdateServerMaster()
                    addNewContact.SetAllServerIdInContact()

                End If
            End If
            Dim objdscontactgroup1 As New DataSet
            Dim objdscontactgroup As New DataSet
            If islocal = True Then

                objdscontactgroup1.Tables.Add(addNewContact.PrepareContactGroup)
            Else

                ' An empty table is sent in server-led mode, so no local links are offered and
                ' only the server's reply at index 0 is used.
                objdscontactgroup1.Tables.Add(New DataTable)

            End If
            objdscontactgroup = mywebservice.SaveAppContactGoup(objdscontactgroup1, encrip)
            objdsgetcontact = objdscontactgroup.Tables(0)
            Dim servercontactgroupsyn As New Mirera_ServerContactGroupContactSync
            servercontactgroupsyn.DeleteAll()
            servercontactgroupsyn.InsertContactGroup(objdsgetcontact)
            If islocal <> True Then
                ' Only in server-led mode are local links removed according to the server data,
                ' before UpdateContactGroup applies the lookup.
                addNewContact.DeleteContactGroupIfMasterServer()

            End If
            addNewContact.UpdateContactGroup()

            myds = New DataSet
            ' The full group table is added before the contact table, and both are uploaded after
            ' reconciliation.
            myds.Tables.Add(groupapp.Adapter.GetDataByAllData)
            myds.Tables.Add(conapp.Adapter.GetDataByAllData)

            mywebservice.UpdatePhoneBook(myds, sessionLogId, encrip)
            ' Raised when the synchronisation has ended well. A failure is thrown on to the
            ' caller instead, which gets it from EndInvoke.
            changeVisibility()
        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
