' Stand-in for the camera enumeration of AForge.Video.DirectShow, which no package registry
' serves; cameras are devices. FilterInfoCollection lists the cameras named by the setting
' CAMERA_SIM_NAMES (environment variable, names separated by ";"), and none when it is unset.
Namespace AForge.Video.DirectShow

    Public NotInheritable Class FilterCategory
        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11D0-BD3B-00A0C911CE86")
    End Class

    Public Class FilterInfo
        Public ReadOnly Property Name As String

        Public Sub New(deviceName As String)
            Name = deviceName
        End Sub
    End Class

    Public Class FilterInfoCollection
        Private ReadOnly devices As New List(Of FilterInfo)

        Public Sub New(category As Guid)
            Dim names As String = Environment.GetEnvironmentVariable("CAMERA_SIM_NAMES")
            If category = FilterCategory.VideoInputDevice AndAlso Not String.IsNullOrEmpty(names) Then
                For Each n As String In names.Split(";"c)
                    If n.Trim() <> "" Then devices.Add(New FilterInfo(n.Trim()))
                Next
            End If
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return devices.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As FilterInfo
            Get
                Return devices(index)
            End Get
        End Property
    End Class

End Namespace
