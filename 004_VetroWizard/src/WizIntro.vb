Public Class WizIntro
    ' Next closes the page with OK and Cancel with Cancel (the buttons' DialogResult); Sub Main reads it.
End Class
