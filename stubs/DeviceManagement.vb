' Stand-in for finding the HFRD-31.0 adapter among the USB devices (a device, not rebuilt here).
Friend Class DeviceManagement
End Class
