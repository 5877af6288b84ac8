' Stand-in for finding the HFRD-31.0 adapter among the USB devices (a device, not rebuilt here):
' the stand-in adapter of Hid.vb is always attached, under one device path.
Friend Class DeviceManagement
    ''' <summary>
    ''' Finds the adapter and gives its device path; False when it is not attached.
    ''' </summary>
    Friend Function FindDevice(ByRef devicePathName As String) As Boolean
        devicePathName = "stand-in:HFRD-31.0"
        Return True
    End Function
End Class
