Option Strict Off
Option Explicit On


Partial Public Class ComCultureResourcen

End Class
