' Stand-in for the two My.Computer.Network members that fail under Mono: DownloadFile and
' UploadFile with showUI = True throw inside Mono's progress dialog (MyProgressDialog). This
' partial of the program's My.MyComputer gives a Network whose two overloads do the same transfer
' with no progress dialog and pass every other argument on; all else is the runtime's own.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly m_Network As New NetworkWithoutDialog

        Public Shadows ReadOnly Property Network As NetworkWithoutDialog
            Get
                Return m_Network
            End Get
        End Property

    End Class

    Friend Class NetworkWithoutDialog
        Inherits Microsoft.VisualBasic.Devices.Network

        Public Overloads Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer, ByVal overwrite As Boolean)
            MyBase.DownloadFile(address, destinationFileName, userName, password, False, connectionTimeout, overwrite)
        End Sub

        Public Overloads Sub UploadFile(ByVal sourceFileName As String, ByVal address As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer)
            MyBase.UploadFile(sourceFileName, address, userName, password, False, connectionTimeout)
        End Sub

    End Class

End Namespace
