<%-- Stand-in for the program's sign-in: Login.aspx.vb puts the user into the session. --%>
<%@ Page Inherits="Login" %>
