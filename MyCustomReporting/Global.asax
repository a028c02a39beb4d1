<%@ Application Inherits="MyCustomReporting.Global" %>
