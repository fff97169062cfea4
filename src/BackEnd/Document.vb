Imports System.Web

Namespace Passwordstate

    ' The documents held by host folders.
    Public Class Document

        ''' <summary>
        ''' Returns one row per document of the folder, sorted by name, without DocumentContent.
        ''' QueryHostFolderDocument reads the content one document at a time.
        ''' </summary>
        Public Shared Function QueryHostFolderDocuments(HostID As Object) As DataTable
            Return Database.Query("SELECT DocumentID, DocumentName, DocumentDescription, Modified, ModifiedBy, FileSize, HostID " &
                                  "FROM Documents WHERE HostID = ? ORDER BY DocumentName", HostID)
        End Function

        ''' <summary>
        ''' Gives an empty table for an unknown DocumentID, so callers must check Rows.Count before
        ''' reading row 0.
        ''' </summary>
        Public Shared Function QueryHostFolderDocument(DocumentID As Object) As DataTable
            Return Database.Query("SELECT DocumentName, DocumentContent FROM Documents WHERE DocumentID = ?", DocumentID)
        End Function

        Public Shared Sub DeleteHostFolderDocument(DocumentID As Integer, HostID As Object, HostName As Object, DocumentName As String)
            Database.Execute("DELETE FROM Documents WHERE DocumentID = ?", DocumentID)
            ' The audit row is written after the delete, even when no document had that ID. The
            ' message names the user from the session's FirstName, Surname and UserID.
            Audit.AddHostAuditing("Document Deleted", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") deleted the document '" & DocumentName & "' from the Host Folder '" & HostName & "'.", 0, 0, HostID)
        End Sub

    End Class

End Namespace
