' Stand-in for USB HID access to the HFRD-31.0 adapter (a device, not rebuilt here).
Friend Class Hid
End Class
