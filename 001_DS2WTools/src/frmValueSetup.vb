''' <summary>
''' The window of the maintenance forms that read one value from the printer (Get) and write it
''' back (Setup): a caption, the value's box and the two buttons. Each form names the value and
''' handles the buttons.
''' </summary>
Friend Class frmValueSetup
End Class
