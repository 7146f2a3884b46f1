' Imports server contact rows from a DataTable into the ServerContactSync table, normalising the
' date in column 4 on the way. It can also clear the table and run the adapter's lookup queries by
' mobile and against contacts. A single adapter is created on first use and reused by every
' method.
Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports DLLClass.moursedsTableAdapters
Public Class Mirera_ServerContactsSynBLL
    Dim _adapter As ServerContactSyncTableAdapter = Nothing

    Public ReadOnly Property adapter() As ServerContactSyncTableAdapter
        Get
            If _adapter Is Nothing Then
                _adapter = New ServerContactSyncTableAdapter()
            End If
            Return _adapter
        End Get
    End Property

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Insert], False)> _
    Public Function InsertServerContactTable(ByVal Table As DataTable) As Integer
        Dim stringdate As String
        For Each row As DataRow In Table.Rows
            stringdate = String.Empty
            ' A failure anywhere in this block skips only the current row.
            Try
                If IsDate(row.Item(4)) Then

                    Dim tempdate As Date = CDate(row.Item(4))

                    ' ToShortDateString uses the current culture's short date pattern. The padding
                    ' below assumes parts separated by "/" where the first two parts have one or
                    ' two digits.
                    stringdate = tempdate.Date.ToShortDateString()

                Else
                    stringdate = Nothing
                End If

                ' In Visual Basic, comparing a String with Nothing also matches an empty string.
                ' So non-dates skip the padding and reach Insert as Nothing.
                If (stringdate <> Nothing) Then

                    ' Nine characters means one of the first two parts has a single digit.
                    ' "1/15/2020" becomes "01/15/2020", and "12/5/2020" becomes "12/05/2020".
                    If (stringdate.Length = 9) Then

                        If (stringdate(1) = "/") Then
                            stringdate = "0" + stringdate
                        Else
                            stringdate = stringdate.Substring(0, 3) + "0" + stringdate.Substring(3)
                        End If
                    ElseIf (stringdate.Length = 8) Then
                        ' Eight characters means both parts have a single digit: "1/5/2020"
                        ' becomes "01/5/2020" and then "01/05/2020".
                        stringdate = "0" + stringdate
                        stringdate = stringdate.Substring(0, 3) + "0" + stringdate.Substring(3)
                    End If

                End If


                ' All other columns are sent as trimmed text. Columns 18 to 20 are not sent, and
                ' column 21 goes last.
                adapter.Insert(row.Item(0).ToString.Trim, row.Item(1).ToString.Trim, _
                               row.Item(2).ToString.Trim, row.Item(3).ToString.Trim, stringdate, row.Item(5).ToString.Trim, row.Item(6).ToString.Trim, _
                               row.Item(7).ToString.Trim, row.Item(8).ToString.Trim, row.Item(9).ToString.Trim, row.Item(10).ToString.Trim, _
                               row.Item(11).ToString.Trim, row.Item(12).ToString.Trim, row.Item(13).ToString.Trim, row.Item(14).ToString.Trim, _
                               row.Item(15).ToString.Trim, row.Item(16).ToString.Trim, row.Item(17).ToString.Trim, row.Item(21).ToString.Trim)

            Catch e As Exception

            End Try
        Next

        ' 1 is returned whether or not any row was inserted, because failures inside the loop are
        ' swallowed and the row is skipped.
        Return 1
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, False)> _
    Public Function DeleteAll() As Integer
        Return adapter.DeleteALL
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataBymobile(ByVal mobile As String) As mourseds.ServerContactSyncDataTable
        Return adapter.GetDataBycontactMobile(mobile)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataExistInContacts() As mourseds.ServerContactSyncDataTable
        Return adapter.GetDataByExistInContacts
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, False)> _
    Public Function GetDataNotExistInContacts() As mourseds.ServerContactSyncDataTable
        Return adapter.GetDataByNotExistinContact
    End Function
End Class
