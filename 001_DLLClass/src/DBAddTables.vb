' Keeps a local SQLite contact store and its server mirror tables in step. GetSetTables builds the
' schema and seeds batchstatus. The id-list methods unlink or delete local contacts and groups
' whose server id is missing from a supplied list. UpdateAppMaster pushes local values into
' servercontactsync and servercontactgroupsync, and UpdateServerMaster pulls them back, while
' SetAllServerIdInContact and the contact-group methods match or create local rows by server id.
' Each method opens its own connection from My.Settings.JalnerelConnectionString, so the methods
' share nothing but the database, and most failures end in empty Catch blocks, showing only as
' missing writes.
Imports Mono.Data.Sqlite
Imports DLLClass.moursedsTableAdapters
Public Class DBAddTables

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil. Nothing is returned as Nothing, which VB concatenation then treats as an
    ''' empty string, giving ''.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Keeps only digits, commas, minus signs and spaces, so a server id list such as "12, 7;x"
    ''' becomes "12, 7" before it is spliced inside the parentheses of a NOT IN clause.
    ''' </summary>
    Private Shared Function IdList(ByVal str As String) As String
        If str Is Nothing Then Return str
        Return New String(str.Where(Function(ch) Char.IsDigit(ch) OrElse ch = ","c OrElse ch = "-"c OrElse ch = " "c).ToArray())
    End Function

    ''' <summary>
    ''' Safe to call on every start: existing tables and status rows are left alone, and each
    ''' batchstatus row is added only when a lookup finds it missing.
    ''' </summary>
    Public Sub GetSetTables()
        Dim myCommand As SqliteCommand
        Dim myconMirera As New SqliteConnection
        myconMirera.ConnectionString = My.Settings.JalnerelConnectionString
        myconMirera.Open()
        ' The schema file beside the program makes each table that is missing, with its seed rows.
        myCommand = New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "jalnerel.sql")), myconMirera)
        ' The whole script runs as one command outside any Try, so a script error reaches the
        ' caller, unlike the batchstatus steps below.
        myCommand.ExecuteNonQuery()
        ' Creating batchstatus fails once the table exists; the empty Catch turns that into a
        ' no-op, so repeated calls go on to the row checks.
        Try
            myCommand = New SqliteCommand("create table BatchStatus (id Long,Type Char(255),nb Long)", myconMirera)
            myCommand.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            myCommand = New SqliteCommand("select  type from batchstatus where type ='sent'", myconMirera)
            ' ExecuteScalar gives Nothing when no row has this type, so the insert runs only for a
            ' missing status and repeated calls add no duplicates.
            Dim flag = myCommand.ExecuteScalar()
            If flag Is Nothing Then
                ' Seeds id 1 with nb 1; the other two statuses below follow the same pattern with
                ' ids and nb of 2 and 3.
                myCommand = New SqliteCommand("insert into batchstatus values(1,'sent',1)", myconMirera)
                myCommand.ExecuteNonQuery()
            End If


        Catch ex As Exception

        End Try
        Try
            myCommand = New SqliteCommand("select  type from batchstatus where type ='faild'", myconMirera)
            Dim flag = myCommand.ExecuteScalar()
            If flag Is Nothing Then
                myCommand = New SqliteCommand("insert into batchstatus values(2,'faild',2)", myconMirera)
                myCommand.ExecuteNonQuery()
            End If


        Catch ex As Exception

        End Try
        Try
            myCommand = New SqliteCommand("select  type from batchstatus where type ='unknown'", myconMirera)
            Dim flag = myCommand.ExecuteScalar()
            If flag Is Nothing Then
                myCommand = New SqliteCommand("insert into batchstatus values(3,'unknown',3)", myconMirera)
                myCommand.ExecuteNonQuery()
            End If


        Catch ex As Exception

        End Try

        ' The connection is closed only when every step above has run without an exception
        ' escaping.
        myconMirera.Close()
    End Sub

    ''' <summary>
    ''' Sets ServerId to 0 on local contacts whose server id is not in the list, e.g. with str "5,9"
    ''' a contact with ServerId 3 becomes 0 while 5 and 9 keep theirs. No result is assigned, so the
    ''' caller gets False, as it does from every Boolean function here except UpdateContactGroup.
    ''' </summary>
    Function UpdateServerid(ByVal str As String) As Boolean
        Try
            Dim myCommand As SqliteCommand
            Dim myconMirera As New SqliteConnection
            myconMirera.ConnectionString = My.Settings.JalnerelConnectionString
            myconMirera.Open()

            ' Under SQL NOT IN rules, a contact whose ServerId is NULL gives no true match and is
            ' left unchanged.
            myCommand = New SqliteCommand("UPDATE   MIRERA_Contacts set ServerId = 0 WHERE (ServerId NOT IN (" & IdList(str) & "))", myconMirera)
            myCommand.ExecuteNonQuery()
            myconMirera.Close()
        Catch ex As Exception
        End Try
    End Function
    Function UpdategroupServerid(ByVal str As String) As Boolean
        Try
            Dim myCommand As SqliteCommand
            Dim myconMirera As New SqliteConnection
            myconMirera.ConnectionString = My.Settings.JalnerelConnectionString
            myconMirera.Open()

            ' This works the same way as UpdateServerid, but for grouptable.
            myCommand = New SqliteCommand("UPDATE   grouptable set ServerId = 0 WHERE (ServerId NOT IN (" & IdList(str) & "))", myconMirera)
            myCommand.ExecuteNonQuery()
            myconMirera.Close()
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Unlike UpdateServerid, which unlinks, this removes the rows; the serverid &gt; 0 test keeps
    ''' local-only contacts whose id is 0 or less out of the delete.
    ''' </summary>
    Function DeleteContactByServerId(ByVal str As String) As Boolean
        Try
            Dim myCommand As SqliteCommand
            Dim myconMirera As New SqliteConnection
            myconMirera.ConnectionString = My.Settings.JalnerelConnectionString
            myconMirera.Open()

            myCommand = New SqliteCommand("delete from   MIRERA_Contacts  WHERE (ServerId NOT IN (" & IdList(str) & ")) and serverid >0", myconMirera)
            myCommand.ExecuteNonQuery()
            myconMirera.Close()
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Same rule as DeleteContactByServerId, applied to grouptable: only groups with a positive
    ''' server id missing from the list are removed.
    ''' </summary>
    Function DeleteGroupByServerId(ByVal str As String) As Boolean
        Try
            Dim myCommand As SqliteCommand
            Dim myconMirera As New SqliteConnection
            myconMirera.ConnectionString = My.Settings.JalnerelConnectionString
            myconMirera.Open()

            myCommand = New SqliteCommand("delete from   grouptable  WHERE (ServerId NOT IN (" & IdList(str) & ")) and serverid >0", myconMirera)
            myCommand.ExecuteNonQuery()
            myconMirera.Close()
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Links each local contact to its server copy by mobile number: the first server sync row
    ''' found for the mobile supplies the Servercontactid passed to mirera_contact.Update.
    ''' </summary>
    Function UpdateTableContacts() As Boolean
        Try
            Dim mourcontact As New mirera_contact
            Dim getcontact As New mourseds.MIRERA_ContactsDataTable
            getcontact = mourcontact.getcontact

            Dim mourontact As New Mirera_ServerContactsSynBLL
            Dim getservercontact As New mourseds.ServerContactSyncDataTable
            For Each rowcontact As mourseds.MIRERA_ContactsRow In getcontact.Rows
                getservercontact = mourontact.GetDataBymobile(CType(rowcontact, mourseds.MIRERA_ContactsRow).ContactMobile)
                Try
                    ' Item(0) throws when no server row matches the mobile; the inner Catch skips
                    ' only that contact and the loop goes on.
                    mourcontact.Update(getservercontact.Item(0).Servercontactid, rowcontact.ContactMobile)

                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Pushes every local contact and group that has a server id into the server sync tables, keyed
    ''' by that id.
    ''' </summary>
    Function UpdateAppMaster() As Boolean
        Try
            Dim myconMirera As New SqliteConnection
            myconMirera.ConnectionString = My.Settings.JalnerelConnectionString
            myconMirera.Open()
            Dim mourcontact As New mirera_contact
            Dim getcontact As New mourseds.MIRERA_ContactsDataTable
            getcontact = mourcontact.GetDataServeridNotEmpty
            Dim myCommand As SqliteCommand
            Dim updatestring As String = String.Empty

            ' Unlike UpdateServerMaster, rows here have no Try of their own, so one failing
            ' contact ends the push for all later contacts and for every group.
            For Each rowcontact As mourseds.MIRERA_ContactsRow In getcontact.Rows
                updatestring = String.Empty
                ' First and last name are always written; each optional field below is added only
                ' when it differs from Nothing, and in VB an empty string equals Nothing, so empty
                ' local fields leave the server value as it was.
                updatestring = " set contactfname ='" & SqlText(rowcontact.ContactFName) & "'"
                updatestring = updatestring & " ,  contactlname='" & SqlText(rowcontact.ContactLName) & "'"
                If rowcontact.ContactMiddleName <> Nothing Then
                    updatestring = updatestring & " , contactmiddlename='" & SqlText(rowcontact.ContactMiddleName) & "'"
                End If
                If rowcontact.ContactTitle <> Nothing Then
                    updatestring = updatestring & " , ContactTitle='" & SqlText(rowcontact.ContactTitle) & "'"
                End If
                If rowcontact.ContactNickName <> Nothing Then
                    updatestring = updatestring & " , ContactNickName='" & SqlText(rowcontact.ContactNickName) & "'"
                End If
                If rowcontact.ContactCompany <> Nothing Then
                    updatestring = updatestring & " , ContactCompany='" & SqlText(rowcontact.ContactCompany) & "'"
                End If
                If rowcontact.CantactDepartment <> Nothing Then
                    updatestring = updatestring & " , CantactDepartment='" & SqlText(rowcontact.CantactDepartment) & "'"
                End If
                If rowcontact.ContactJobTitle <> Nothing Then
                    updatestring = updatestring & " , ContactJobTitle='" & SqlText(CType(rowcontact.ContactJobTitle, String)) & "'"
                End If
                If rowcontact.ContactPhone <> Nothing Then
                    updatestring = updatestring & " , ContactPhone='" & SqlText(rowcontact.ContactPhone) & "'"
                End If
                If rowcontact.ContactFax <> Nothing Then
                    updatestring = updatestring & " , ContactFax='" & SqlText(rowcontact.ContactFax) & "'"
                End If
                If rowcontact.ContactEmail <> Nothing Then
                    updatestring = updatestring & " , ContactEmail='" & SqlText(rowcontact.ContactEmail) & "'"
                End If
                If rowcontact.ContactArea <> Nothing Then
                    updatestring = updatestring & " , ContactArea='" & SqlText(rowcontact.ContactArea) & "'"
                End If
                If rowcontact.ContactCity <> Nothing Then
                    updatestring = updatestring & " , ContactCity='" & SqlText(rowcontact.ContactCity) & "'"
                End If
                If rowcontact.ContactPOBox <> Nothing Then
                    updatestring = updatestring & " , ContactPOBox='" & SqlText(rowcontact.ContactPOBox) & "'"
                End If
                If rowcontact.ContactBirthday <> Nothing Then
                    updatestring = updatestring & " ,ContactBirthday='" & SqlText(rowcontact.ContactBirthday) & "'"
                End If
                ' The local mobile is kept as "code-number". The server column gets both parts
                ' joined with no hyphen, e.g. "12 - 3456" becomes "123456", and countrycallingcode
                ' gets "12". A mobile with no hyphen makes Split(...)(1) throw.
                updatestring = updatestring & " ,contactmobile='" & SqlText(rowcontact.ContactMobile.Trim.Split("-")(0).Trim) & SqlText(rowcontact.ContactMobile.Trim.Split("-")(1).Trim) & "'"

                updatestring = updatestring & " ,countrycallingcode='" & SqlText(rowcontact.ContactMobile.Split("-")(0).Trim) & "'"


                ' The server id is spliced unquoted, so it is compared as a number.
                myCommand = New SqliteCommand("update servercontactsync " & updatestring & " where servercontactid=" & rowcontact("serverid"), myconMirera)
                myCommand.ExecuteNonQuery()

            Next
            Dim mourgroup As New mirera_group
            Dim mourdatagroup As New mourseds.grouptableDataTable
            mourdatagroup = mourgroup.GetDataNotNoneServerId
            For Each rowgroup As mourseds.grouptableRow In mourdatagroup.Rows
                updatestring = String.Empty
                ' Group names are trimmed before being written into contactgroupname.
                If rowgroup.groupname.Trim <> Nothing Then

                    updatestring = " contactgroupname ='" & SqlText(rowgroup.groupname.Trim) & "'"
                End If

                myCommand = New SqliteCommand(" update servercontactgroupsync set " & updatestring & " where servercontactgroupid=" & rowgroup("serverid"), myconMirera)
                myCommand.ExecuteNonQuery()
            Next
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' This pulls server contacts and groups into the local tables. Unlike the push, a field is
    ''' written only if its trimmed value is non-empty.
    ''' Each contact has its own Try, so a bad row is skipped without stopping the loop.
    ''' </summary>
    Function UpdateServerMaster() As Boolean
        Try
            Dim myconMirera As New SqliteConnection
            myconMirera.ConnectionString = My.Settings.JalnerelConnectionString
            myconMirera.Open()
            Dim servercontact As New Mirera_ServerContactsSynBLL
            Dim dataservcercontact As New mourseds.ServerContactSyncDataTable
            ' Each server row found here is written onto the local contact whose serverid equals
            ' its Servercontactid.
            dataservcercontact = servercontact.GetDataExistInContacts

            Dim updatemourcontacts As String = String.Empty
            Dim myCommand As SqliteCommand

            For Each rowserver As mourseds.ServerContactSyncRow In dataservcercontact.Rows
                Try

                    updatemourcontacts = String.Empty
                    ' First and last name are always overwritten from the server; the other fields
                    ' replace local values only when the server has text for them.
                    updatemourcontacts = " set contactfname ='" & SqlText(rowserver.ContactFname.Trim) & "'"
                    updatemourcontacts = updatemourcontacts & " ,  contactlname='" & SqlText(rowserver.ContactLName.Trim) & "'"


                    If rowserver.ContactMiddleName <> Nothing And rowserver.ContactMiddleName.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , contactmiddlename='" & SqlText(rowserver.ContactMiddleName.Trim) & "'"
                    End If


                    If rowserver.ContactTitle <> Nothing And rowserver.ContactTitle.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactTitle='" & SqlText(rowserver.ContactTitle.Trim) & "'"
                    End If

                    If rowserver.ContactNickName <> Nothing And rowserver.ContactNickName.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactNickName='" & SqlText(rowserver.ContactNickName.Trim) & "'"
                    End If

                    If rowserver.ContactCompany <> Nothing And rowserver.ContactCompany.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactCompany='" & SqlText(rowserver.ContactCompany.Trim) & "'"
                    End If

                    If rowserver.CantactDepartment <> Nothing And rowserver.CantactDepartment.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , CantactDepartment='" & SqlText(rowserver.CantactDepartment.Trim) & "'"
                    End If

                    If rowserver.ContactJobTitle <> Nothing And rowserver.ContactJobTitle.ToString.Trim <> "" Then
                        ' Job title is written unquoted as a number. A non-numeric server value
                        ' makes CLng throw, and the row's Catch skips the whole contact.
                        updatemourcontacts = updatemourcontacts & " , ContactJobTitle=" & CLng(rowserver.ContactJobTitle.Trim & "")
                    End If

                    If rowserver.ContactPhone <> Nothing And rowserver.ContactPhone.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactPhone='" & SqlText(rowserver.ContactPhone.Trim) & "'"
                    End If

                    If rowserver.ContactFax <> Nothing And rowserver.ContactFax.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactFax='" & SqlText(rowserver.ContactFax.Trim) & "'"
                    End If

                    If rowserver.ContactEmail <> Nothing And rowserver.ContactEmail.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactEmail='" & SqlText(rowserver.ContactEmail.Trim) & "'"
                    End If

                    If rowserver.ContactArea <> Nothing And rowserver.ContactArea.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactArea='" & SqlText(rowserver.ContactArea.Trim) & "'"
                    End If

                    If rowserver.ContactCity <> Nothing And rowserver.ContactCity.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactCity='" & SqlText(rowserver.ContactCity.Trim) & "'"
                    End If

                    If rowserver.ContactPOBox <> Nothing And rowserver.ContactPOBox.ToString.Trim <> "" Then
                        updatemourcontacts = updatemourcontacts & " , ContactPOBox='" & SqlText(rowserver.ContactPOBox.Trim) & "'"
                    End If

                    ' Birthday is tested with the typed row's null check rather than a text check,
                    ' and is copied untrimmed.
                    If Not rowserver.IsContactBirthdayNull Then
                        updatemourcontacts = updatemourcontacts & " ,ContactBirthday='" & SqlText(rowserver.ContactBirthday) & "'"
                    End If

                    ' A non-empty Linkcountry only triggers the lookup; the local link is then
                    ' taken from the country matching CountryCallingCode, not from Linkcountry
                    ' itself.
                    If rowserver.Linkcountry <> Nothing Then
                        Dim mourcountry As New mirera_country
                        ' CInt needs a numeric calling code. An unknown code makes Item(0) throw, and
                        ' the row's Catch skips this contact alone.
                        Dim iidcontry As String = mourcountry.GetByCallingCode(CInt(rowserver.CountryCallingCode.Trim))(0).idcountry

                        updatemourcontacts = updatemourcontacts & " ,linkcountry ='" & iidcontry & "'"
                    End If


                    ' Rebuilds the local "code-number" form by cutting the calling code off the
                    ' front of the server mobile, e.g. code "12" and mobile "123456" give
                    ' "12-3456". A mobile shorter than the code makes Substring throw, and the
                    ' contact is skipped.
                    updatemourcontacts = updatemourcontacts & " ,contactmobile='" & SqlText(rowserver.CountryCallingCode.Trim) & "-" & SqlText(rowserver.ContactMobile.Trim.Substring(rowserver.CountryCallingCode.Trim.Length)) & "'"


                    myCommand = New SqliteCommand("update Mirera_contacts " & updatemourcontacts & " where serverid=" & rowserver.Servercontactid, myconMirera)
                    myCommand.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            Next

            Dim datagroupserver As New mourseds.ServerContactGroupSyncDataTable
            Dim bllData As New Mirera_ServerContactGroupSyncBLL
            ' The group loop has no Try per row, so an exception on one group ends the loop
            ' through the outer Catch.
            datagroupserver = bllData.GetDataExist

            For Each roeserver As mourseds.ServerContactGroupSyncRow In datagroupserver.Rows
                updatemourcontacts = String.Empty
                If roeserver.ContactGroupName.Trim <> String.Empty Then

                    ' The leading space in " groupname" supplies the gap after "set" in the
                    ' statement built below.
                    updatemourcontacts = " groupname='" & SqlText(roeserver.ContactGroupName.Trim) & "'"
                End If

                myCommand = New SqliteCommand("update grouptable set" & updatemourcontacts & " where serverid=" & roeserver.ServerContactGroupID, myconMirera)
                myCommand.ExecuteNonQuery()
            Next

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Brings in server contacts and groups that have no local match, in two passes for each: the
    ''' first pass hands the server id and mobile to an update, the second re-queries and inserts
    ''' whatever still has no match.
    ''' </summary>
    Function SetAllServerIdInContact() As Boolean
        Dim MIRERA_Contact As New mirera_contact
        Dim servercontactsync As New Mirera_ServerContactsSynBLL
        Dim datservercontact As New mourseds.ServerContactSyncDataTable
        datservercontact = servercontactsync.GetDataNotExistInContacts
        Dim mourcounty As New mirera_country
        Dim idcontrycoll As New mourseds.countrytableDataTable
        Dim mobilecontact As String = String.Empty
        Dim idcountry As String = String.Empty
        For Each rowcontact As mourseds.ServerContactSyncRow In datservercontact.Rows
            Try

                Dim s As String = rowcontact.ContactMobile

                ' Builds the local "code-number" mobile the same way as UpdateServerMaster. It
                ' then calls the same mirera_contact.Update that UpdateTableContacts uses, with
                ' the server id and this mobile.
                mobilecontact = rowcontact.CountryCallingCode.Trim & "-" & rowcontact.ContactMobile.Substring(rowcontact.CountryCallingCode.Trim.Length).Trim
                MIRERA_Contact.Update(CType(rowcontact, mourseds.ServerContactSyncRow).Servercontactid, mobilecontact.Trim)
            Catch ex As Exception

            End Try
        Next
        ' Queried again so that the insert pass sees the table as the update pass left it, not the
        ' list fetched before it.
        datservercontact = servercontactsync.GetDataNotExistInContacts
        For Each rowcontact As mourseds.ServerContactSyncRow In datservercontact.Rows
            Try
                Dim nONEXSist As String

                ' A birthday that IsDate cannot parse is dropped to Nothing and goes to the insert
                ' that way.
                If Not IsDate(rowcontact.Item("contactbirthday").ToString) Then
                    nONEXSist = Nothing
                Else
                    nONEXSist = CType(rowcontact, mourseds.ServerContactSyncRow).ContactBirthday
                End If
                ' Pads one-digit day and month parts to two digits. Length 9 with "/" second:
                ' "1/12/2000" becomes "01/12/2000". Other length 9: "12/1/2000" becomes
                ' "12/01/2000". Length 8: "1/2/2000" becomes "01/2/2000", then "01/02/2000".
                If nONEXSist <> Nothing Then
                    If nONEXSist.Length = 9 Then
                        If nONEXSist(1) = "/" Then
                            nONEXSist = "0" & nONEXSist
                        Else
                            nONEXSist = nONEXSist.Substring(0, 3) & "0" & nONEXSist.Substring(3)
                        End If
                    ElseIf nONEXSist.Length = 8 Then
                        nONEXSist = "0" & nONEXSist
                        nONEXSist = nONEXSist.Substring(0, 3) & "0" & nONEXSist.Substring(3)
                    End If
                End If
                mobilecontact = rowcontact.CountryCallingCode.Trim & "-" & rowcontact.ContactMobile.Substring(rowcontact.CountryCallingCode.Trim.Length).Trim
                ' The country lookup needs a numeric calling code that exists in the country
                ' table; otherwise the conversion or (0) throws, and the row's Catch skips this
                ' contact without inserting it.
                idcountry = mourcounty.GetByCallingCode(CType(rowcontact.CountryCallingCode.Trim, Integer))(0).idcountry
                ' All text fields are trimmed before insert, and the server id is stored so that
                ' later calls can find this contact by serverid.
                MIRERA_Contact.InsertContactWithServerId(rowcontact.ContactFname.Trim, rowcontact.ContactMiddleName.Trim, rowcontact.ContactLName.Trim, rowcontact.ContactTitle.Trim, rowcontact.ContactNickName.Trim, rowcontact.ContactCompany.Trim, rowcontact.CantactDepartment.Trim, rowcontact.ContactJobTitle.Trim, rowcontact.ContactPhone.Trim, mobilecontact.Trim, rowcontact.ContactFax.Trim, rowcontact.ContactEmail.Trim, rowcontact.ContactArea.Trim, rowcontact.ContactCity.Trim, rowcontact.ContactPOBox.Trim, idcountry, nONEXSist, rowcontact.Servercontactid)
            Catch ex As Exception
            End Try
        Next
        Dim MIRERA_Group As New mirera_group
        Dim MIRERA_Serverconatctgroup As New Mirera_ServerContactGroupSyncBLL
        Dim dataMIRERA_Serverconatctgroup As New mourseds.ServerContactGroupSyncDataTable
        dataMIRERA_Serverconatctgroup = MIRERA_Serverconatctgroup.GetDataNotExist
        ' Groups follow the contact pattern: first updategroupnameWithServerId is called with the
        ' server name and id, then a fresh query drives the inserts below.
        For Each rowgroup As mourseds.ServerContactGroupSyncRow In dataMIRERA_Serverconatctgroup.Rows
            Try


                MIRERA_Group.updategroupnameWithServerId(rowgroup.ContactGroupName.Trim, rowgroup.ServerContactGroupID)
            Catch ex As Exception
            End Try
        Next
        dataMIRERA_Serverconatctgroup = MIRERA_Serverconatctgroup.GetDataNotExist
        For Each rowgroup As mourseds.ServerContactGroupSyncRow In dataMIRERA_Serverconatctgroup.Rows
            Try


                ' Each group gets its own Try, so one failed insert does not stop the rest.
                MIRERA_Group.InsertWithServerId(rowgroup.ContactGroupName.Trim, rowgroup.ServerContactGroupID)
            Catch ex As Exception
            End Try
        Next
    End Function
    ''' <summary>
    ''' Copies the server ids of each link's contact and group onto the local contactgroup1 row
    ''' through UpdateServerContactGroup, then returns the link table read again after those
    ''' updates.
    ''' </summary>
    Function PrepareContactGroup() As DataTable
        Dim getContactGroup As New jalnerel.jalnereldsTableAdapters.contactgroup1TableAdapter
        Dim dtcontact As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        Dim dtcontactview As New mourseds.MIRERA_ContactsDataTable
        Dim dtgroup As New mirera_group
        Dim dtgrouview As New mourseds.grouptableDataTable
        For Each rowcontact As mourseds.contactgroup1Row In getContactGroup.GetData.Rows
            dtcontactview = (dtcontact.GetDataBycontactidWithServerID(rowcontact.linkidcontact))
            dtgrouview = dtgroup.GetDataByid(rowcontact.linkidgroup)
            ' There is no Try here: a link whose contact or group lookup returns no row makes (0)
            ' throw out to the caller, and the links after it are left as they were.
            getContactGroup.UpdateServerContactGroup(dtcontactview(0).Item("serverid").ToString.Trim, dtgrouview(0).Item("serverid").ToString.Trim, rowcontact.idcontactgroup)
        Next
        Return getContactGroup.GetData
    End Function
    ''' <summary>
    ''' Update Contact-Groupby compare whith server
    ''' </summary>
    Function DeleteContactGroupIfMasterServer() As Boolean
        Dim collServerContactgroupCOntact As New mourseds.ServerContactGroupContactSyncDataTable
        Dim adpServerContactgroupCOntac As New jalnerel.jalnereldsTableAdapters.ServerContactGroupContactSyncTableAdapter
        Dim collcontactgroup As New mourseds.contactgroup1DataTable
        Dim adpcontaCGROUP As New jalnerel.jalnereldsTableAdapters.contactgroup1TableAdapter
        Dim collcontact As New mourseds.MIRERA_ContactsDataTable
        Dim adpcontac As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        Dim coolgroup As New mourseds.grouptableDataTable
        Dim admgroup As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
        ' The loop walks the table fetched here before it starts, so deleting through the adapter
        ' does not change the rows still to be visited.
        collcontactgroup = adpcontaCGROUP.GetData
        For Each rowContactgroup As mourseds.contactgroup1Row In collcontactgroup.Rows

            collServerContactgroupCOntact = adpServerContactgroupCOntac.GetDataBContactAndGroup(rowContactgroup.linkidcontact, rowContactgroup.linkidgroup)
            ' A link is deleted only when the server sync lookup for its contact and group ids
            ' returns no rows; a link with one or more matches is kept.
            If collServerContactgroupCOntact.Rows.Count < 1 Then
                adpcontaCGROUP.DeletebyContact_group(rowContactgroup.linkidcontact, rowContactgroup.linkidgroup)
            End If
        Next
    End Function
    ''' <summary>
    ''' Update Contact-Groupby compare whith server
    ''' </summary>
    Function UpdateContactGroup() As Boolean
        Dim collServerContactgroupCOntact As New mourseds.ServerContactGroupContactSyncDataTable
        Dim adpServerContactgroupCOntac As New jalnerel.jalnereldsTableAdapters.ServerContactGroupContactSyncTableAdapter
        ' Each server contact-group link is matched against local links by the server contact and
        ' group ids.
        collServerContactgroupCOntact = adpServerContactgroupCOntac.GetData
        Dim collcontactgroup As New mourseds.contactgroup1DataTable
        Dim adpcontaCGROUP As New jalnerel.jalnereldsTableAdapters.contactgroup1TableAdapter
        Dim collcontact As New mourseds.MIRERA_ContactsDataTable
        Dim adpcontac As New jalnerel.jalnereldsTableAdapters.MIRERA_ContactsTableAdapter
        Dim coolgroup As New mourseds.grouptableDataTable
        Dim admgroup As New jalnerel.jalnereldsTableAdapters.grouptableTableAdapter
        For Each rowservercontactgroup As mourseds.ServerContactGroupContactSyncRow In collServerContactgroupCOntact.Rows
            collcontactgroup = adpcontaCGROUP.GetDataByServerContactGroup(rowservercontactgroup.LinkContact, rowservercontactgroup.LinkContactGroup)
            ' On a match, only the first local link found receives the server link id.
            If collcontactgroup.Rows.Count > 0 Then
                adpcontaCGROUP.UpdateServerContactGroupId(rowservercontactgroup.ContactGroupContactID, collcontactgroup.Item(0).idcontactgroup)
            Else
                ' With no local link, the local contact and group are looked up by their server
                ' ids; either lookup returning no rows makes Item(0) throw out of this function,
                ' so SetAllServerIdInContact needs to run first.
                collcontact = adpcontac.GetDataByWithServerId(rowservercontactgroup.LinkContact)
                coolgroup = admgroup.GetDataByServerId(rowservercontactgroup.LinkContactGroup)

                ' The new local link stores both the local contact and group ids and the server
                ' link, contact and group ids.
                adpcontaCGROUP.Insert(collcontact.Item(0).ContactID, coolgroup.Item(0).idgroup, rowservercontactgroup.ContactGroupContactID, rowservercontactgroup.LinkContact, rowservercontactgroup.LinkContactGroup)
            End If


        Next
        ' True is reached only when every server link has been handled; any exception above
        ' escapes before this line.
        Return True
    End Function
End Class
