' Public, as the compiled page class that derives from it is.
Partial Public Class admin_encryptionkeys_keyrotation2
End Class
