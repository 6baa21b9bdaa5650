<%@ Page Language="VB" AutoEventWireup="false" CodeBehind="DataLayer.aspx.vb" Inherits="Torroza.DataLayer" %>
