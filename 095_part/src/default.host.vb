' Public, as the page class Mono compiles from the markup derives from it.
Partial Public Class passwords_hosts_default
End Class
