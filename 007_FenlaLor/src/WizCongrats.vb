''' <summary>
''' Declares a public class; its body here defines no members or behavior.
''' </summary>
Public Class WizCongrats


End Class
