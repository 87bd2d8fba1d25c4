Option Strict Off
Option Explicit On

Partial Class AlmacenesDS
End Class
