<%@ Page Language="C#" AutoEventWireup="false" Inherits="PessoalDashboard.GraficoBarrasAnalogoEscolaSecundaria" %>
<!DOCTYPE html>
<html>
<head>
    <title><%= Titutlo %></title>
    <script type="text/javascript" src="https://www.gstatic.com/charts/loader.js"></script>
    <script type="text/javascript">
        google.charts.load('current', { packages: ['corechart'] });
        google.charts.setOnLoadCallback(function () {
            var dados = [<%= TheData %>];
            if (dados.length == 0) return;
            var options = { title: '<%= HttpUtility.JavaScriptStringEncode(Titutlo) %>', <%= Cor %> };
            new google.visualization.BarChart(document.getElementById('grafico')).draw(google.visualization.arrayToDataTable(dados[0]), options);
        });
    </script>
</head>
<body>
    <div id="grafico" style="<%= style %>"></div>
</body>
</html>
