Public Class WPS_sid2

End Class
