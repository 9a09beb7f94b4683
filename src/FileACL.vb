Imports System.Security.AccessControl
Imports System.IO
Imports System.Security.Principal

''' <summary>
''' Helpers that each read the current ACL of a directory or file, add or remove one access rule,
''' and write the ACL back. Each returns True on success. On any exception it shows the exception
''' text in a message box and returns False, so callers must check the result.
''' </summary>
Module FileACL

    ''' <summary>
    ''' ContainerInherit plus ObjectInherit, with PropagationFlags.None, makes the rule apply to the
    ''' directory itself and be inherited by its subdirectories and files.
    ''' </summary>
    Public Function AddDirectorySecurity(ByVal FileName As String, ByVal Account As String, ByVal Rights As FileSystemRights, ByVal ControlType As AccessControlType) As Boolean


        Try

            ' Create a new DirectoryInfo object.
            Dim dInfo As New DirectoryInfo(FileName)

            ' Get a DirectorySecurity object that represents the current security settings.
            Dim dSecurity As DirectorySecurity = dInfo.GetAccessControl()

            ' Add the FileSystemAccessRule to the security settings. 
            dSecurity.AddAccessRule(New FileSystemAccessRule(Account, Rights, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, ControlType))

            ' Set the new access settings.
            dInfo.SetAccessControl(dSecurity)

            Return True

        Catch ex As Exception

            MessageBox.Show(ex.ToString(), "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Hand)

            ' Resets the legacy VB Err object; the exception has already been handled by this
            ' Catch.
            Err.Clear()
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Removes the given rights for the account and control type using the same inheritance flags
    ''' as AddDirectorySecurity. The Boolean from RemoveAccessRule is ignored, so True is returned
    ''' even when no matching rule existed.
    ''' </summary>
    Public Function RemoveDirectorySecurity(ByVal FileName As String, ByVal Account As String, ByVal Rights As FileSystemRights, ByVal ControlType As AccessControlType) As Boolean


        Try

            ' Create a new DirectoryInfo object.
            Dim dInfo As New DirectoryInfo(FileName)

            ' Get a DirectorySecurity object that represents the current security settings.
            Dim dSecurity As DirectorySecurity = dInfo.GetAccessControl()

            ' Remove the FileSystemAccessRule from the security settings. 
            dSecurity.RemoveAccessRule(New FileSystemAccessRule(Account, Rights, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, ControlType))

            ' Set the new access settings.
            dInfo.SetAccessControl(dSecurity)

            Return True

        Catch ex As Exception

            MessageBox.Show(ex.ToString(), "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Hand)

            Err.Clear()
            Return False
        End Try


    End Function


    ''' <summary>
    ''' File rules take no inheritance flags, because files have no children. An account name that
    ''' cannot be resolved throws during the update and ends in the Catch, returning False.
    ''' </summary>
    Public Function AddFileSecurity(ByVal FileName As String, ByVal Account As String, ByVal Rights As FileSystemRights, ByVal ControlType As AccessControlType) As Boolean

        Try

            Dim fInfo As New FileInfo(FileName)
            Dim fSecurity As FileSecurity = fInfo.GetAccessControl()
            fSecurity.AddAccessRule(New FileSystemAccessRule(Account, Rights, ControlType))
            fInfo.SetAccessControl(fSecurity)

            Return True
        Catch ex As Exception

            MessageBox.Show(ex.ToString(), "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Hand)

            Err.Clear()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only the rights matching Rights for that account and control type are taken out. As in the
    ''' directory version, the result of RemoveAccessRule is ignored, so True only means the ACL was
    ''' written back.
    ''' </summary>
    Public Function RemoveFileSecurity(ByVal FileName As String, ByVal Account As String, ByVal Rights As FileSystemRights, ByVal ControlType As AccessControlType) As Boolean

        Try

            Dim fInfo As New FileInfo(FileName)
            Dim fSecurity As FileSecurity = fInfo.GetAccessControl()
            fSecurity.RemoveAccessRule(New FileSystemAccessRule(Account, Rights, ControlType))
            fInfo.SetAccessControl(fSecurity)

            Return True
        Catch ex As Exception

            MessageBox.Show(ex.ToString(), "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Hand)

            Err.Clear()
            Return False
        End Try
    End Function


End Module
