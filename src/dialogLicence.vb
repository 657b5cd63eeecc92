Public Class dialogLicence
    ' The caller reads only the DialogResult: OK when the user accepts the terms.
End Class
