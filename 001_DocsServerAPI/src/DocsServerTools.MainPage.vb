' Brings the management service types into scope for the empty Introduction class.
Imports DocsServer_API.ManagementService

Public Class Introduction
End Class
