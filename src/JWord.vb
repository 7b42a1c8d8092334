' Stand-in for the first-start offer of a third-party search plug-in (an ad, which is not rebuilt).
' It installs, downloads and opens nothing: it says what is offered, and OK closes it.
Public Class JWord

End Class
