Partial Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

End Class
