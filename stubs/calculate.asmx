<%@ WebService Class="Stubs.CalculateService" %>
