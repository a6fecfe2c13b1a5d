Option Strict Off
Option Explicit On 

Partial Class ZalvaRexDataSet
End Class
