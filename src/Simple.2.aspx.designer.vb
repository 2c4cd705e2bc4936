Option Strict On
Option Explicit On


Partial Public Class Simple

End Class
