<%@ Page Inherits="Prueba" %>
