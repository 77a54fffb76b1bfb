Public Class DCHeaderOtherInfo
End Class
