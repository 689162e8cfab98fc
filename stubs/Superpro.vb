' Stand-in for the Superpro hardware key driver: no device is present, so no key is ever found.
Public Class Superpro
End Class
