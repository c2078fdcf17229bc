Partial Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box1754 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text1661 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text488 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text675 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label472 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line476 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line477 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label487 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label586 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text587 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label483 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label679 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text680 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label681 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text682 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label689 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label690 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label691 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label692 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text935 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text941 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text947 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text953 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text959 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text965 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text971 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text977 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text983 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text989 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text995 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1001 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1007 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1008 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1009 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1010 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1011 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1012 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1013 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1014 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1015 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text1138 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1459 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1461 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1462 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1463 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text1494 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1495 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1496 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1497 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1498 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1499 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1500 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1501 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1502 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1503 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1504 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1505 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1506 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1507 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1508 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1509 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1510 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1511 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1512 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1513 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1514 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1515 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1516 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1517 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1518 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1519 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1520 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1521 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1522 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1523 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1524 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1525 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1526 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1527 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1529 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1530 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1531 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1534 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1535 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1536 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1537 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1538 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1539 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1540 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1541 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1542 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1543 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1544 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1545 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1546 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1547 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1548 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1549 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1550 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1551 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1552 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1553 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1554 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1555 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1556 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1557 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1558 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1559 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1560 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1561 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1562 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1563 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1564 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1565 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1566 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1567 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1569 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1570 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1571 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1572 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1576 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1577 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1578 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1579 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1580 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1581 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1582 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1657 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1662 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1663 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text1664 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1665 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1666 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1667 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1668 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1669 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1670 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1671 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1672 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1673 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1674 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1675 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1676 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1677 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1678 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1679 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1680 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1681 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1682 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1683 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1684 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1685 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1686 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1687 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1688 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1689 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1690 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1691 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1692 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1693 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1694 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1695 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1696 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1697 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1698 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1699 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1700 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1701 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1702 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1703 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1704 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1705 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1706 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1707 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1708 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1709 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1710 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1711 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1712 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1713 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1714 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1715 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1716 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1717 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1718 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1719 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1720 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1721 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1722 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1723 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1724 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1725 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1726 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1727 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1728 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1729 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1730 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1731 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1732 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1733 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1734 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1735 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1736 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1737 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1738 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1739 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1740 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1741 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1742 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1743 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1744 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text1745 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1747 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1748 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box1749 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line1753 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box1116 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1017 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text1019 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1117 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label672 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text1751 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Text1661, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text587, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text935, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text941, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text947, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text953, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text959, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text965, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text971, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text977, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text983, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text989, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text995, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1001, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1007, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1008, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1009, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1010, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1011, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1012, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1013, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1014, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1552, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1559, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1561, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1564, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1572, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1576, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1577, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1578, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1579, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1580, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1581, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1662, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1664, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1665, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1667, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1689, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1691, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1692, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1694, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1696, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1697, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1698, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1699, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1701, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1702, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1703, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1704, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1705, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1706, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1707, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1708, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1709, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1710, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1711, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1712, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1713, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1715, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1716, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1717, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1718, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1719, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1720, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1721, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1722, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1723, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1724, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1725, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1726, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1727, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1728, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1729, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1730, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1731, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1732, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1733, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1734, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1735, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1736, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1737, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1738, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1739, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1740, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1741, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1742, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1743, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1744, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1745, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1747, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1748, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1017, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1019, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1751, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box1754})
        Me.Detail1.Height = 0.0!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.Visible = False
        '
        'Box1754
        '
        Me.Box1754.BackColor = System.Drawing.Color.White
        Me.Box1754.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1754.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1754.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1754.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1754.Height = 0.1979167!
        Me.Box1754.Left = 0.0!
        Me.Box1754.Name = "Box1754"
        Me.Box1754.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1754.Tag = ""
        Me.Box1754.Top = 0.0!
        Me.Box1754.Width = 0.1666667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text1661, Me.Text488, Me.Text448, Me.Text675, Me.Text447, Me.Label472, Me.Line476, Me.Line477, Me.Line482, Me.Line485, Me.Label487, Me.Line583, Me.Label586, Me.Text587, Me.Label481, Me.Label676, Me.Text446, Me.Label483, Me.Label679, Me.Text680, Me.Label681, Me.Text682, Me.Label689, Me.Label690, Me.Label691, Me.Label692, Me.Text935, Me.Text941, Me.Text947, Me.Text953, Me.Text959, Me.Text965, Me.Text971, Me.Text977, Me.Text983, Me.Text989, Me.Text995, Me.Text1001, Me.Text1007, Me.Label1008, Me.Label1009, Me.Label1010, Me.Label1011, Me.Label1012, Me.Label1013, Me.Label1014, Me.Label1015, Me.Text1138, Me.Label1174, Me.Label1175, Me.Line1459, Me.Line1461, Me.Line1462, Me.Line1463, Me.Text1494, Me.Text1495, Me.Text1496, Me.Text1497, Me.Text1498, Me.Text1499, Me.Text1500, Me.Text1501, Me.Text1502, Me.Text1503, Me.Text1504, Me.Text1505, Me.Text1506, Me.Text1507, Me.Text1508, Me.Text1509, Me.Text1510, Me.Text1511, Me.Text1512, Me.Text1513, Me.Text1514, Me.Text1515, Me.Text1516, Me.Text1517, Me.Text1518, Me.Text1519, Me.Text1520, Me.Text1521, Me.Text1522, Me.Text1523, Me.Text1524, Me.Text1525, Me.Text1526, Me.Text1527, Me.Text1528, Me.Text1529, Me.Text1530, Me.Text1531, Me.Text1532, Me.Text1533, Me.Text1534, Me.Text1535, Me.Text1536, Me.Text1537, Me.Text1538, Me.Text1539, Me.Text1540, Me.Text1541, Me.Text1542, Me.Text1543, Me.Text1544, Me.Text1545, Me.Text1546, Me.Text1547, Me.Text1548, Me.Text1549, Me.Text1550, Me.Text1551, Me.Text1552, Me.Text1553, Me.Text1554, Me.Text1555, Me.Text1556, Me.Text1557, Me.Text1558, Me.Text1559, Me.Text1560, Me.Text1561, Me.Text1562, Me.Text1563, Me.Text1564, Me.Text1565, Me.Text1566, Me.Text1567, Me.Text15, Me.Text1569, Me.Text1570, Me.Text1571, Me.Text1572, Me.Text1573, Me.Text1574, Me.Text1575, Me.Text1576, Me.Text1577, Me.Text1578, Me.Text1579, Me.Text1580, Me.Text1581, Me.Text1582, Me.Label1657, Me.Label1658, Me.Label1659, Me.Label1660, Me.Label1662, Me.Label1663, Me.Text1664, Me.Text1665, Me.Text1666, Me.Text1667, Me.Text1668, Me.Text1669, Me.Text1670, Me.Text1671, Me.Text1672, Me.Text1673, Me.Text1674, Me.Text1675, Me.Text1676, Me.Text1677, Me.Text1678, Me.Text1679, Me.Text1680, Me.Text1681, Me.Text1682, Me.Text1683, Me.Text1684, Me.Text1685, Me.Text1686, Me.Text1687, Me.Text1688, Me.Text1689, Me.Text1690, Me.Text1691, Me.Text1692, Me.Text1693, Me.Text1694, Me.Text1695, Me.Text1696, Me.Text1697, Me.Text1698, Me.Text1699, Me.Text1700, Me.Text1701, Me.Text1702, Me.Text1703, Me.Text1704, Me.Text1705, Me.Text1706, Me.Text1707, Me.Text1708, Me.Text1709, Me.Text1710, Me.Text1711, Me.Text1712, Me.Text1713, Me.Text1714, Me.Text1715, Me.Text1716, Me.Text1717, Me.Text1718, Me.Text1719, Me.Text1720, Me.Text1721, Me.Text1722, Me.Text1723, Me.Text1724, Me.Text1725, Me.Text1726, Me.Text1727, Me.Text1728, Me.Text1729, Me.Text1730, Me.Text1731, Me.Text1732, Me.Text1733, Me.Text1734, Me.Text1735, Me.Text1736, Me.Text1737, Me.Text1738, Me.Text1739, Me.Text1740, Me.Text1741, Me.Text1742, Me.Text1743, Me.Text1744, Me.Text1745, Me.Label1747, Me.Label1748, Me.Box1749, Me.Line1753, Me.Line1, Me.Box1116})
        Me.GroupHeader1.Height = 6.448332!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Text1661
        '
        Me.Text1661.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1661.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1661.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1661.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1661.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1661.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1661.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1661.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1661.Height = 0.25!
        Me.Text1661.Left = 5.572917!
        Me.Text1661.Name = "Text1661"
        Me.Text1661.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Text1661.Tag = ""
        Me.Text1661.Text = Nothing
        Me.Text1661.Top = 1.041667!
        Me.Text1661.Width = 0.8958333!
        '
        'Text488
        '
        Me.Text488.DataField = "ChildID"
        Me.Text488.Height = 0.1666667!
        Me.Text488.Left = 7.25!
        Me.Text488.Name = "Text488"
        Me.Text488.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Text488.Tag = ""
        Me.Text488.Text = "ChildID"
        Me.Text488.Top = 0.4166667!
        Me.Text488.Width = 2.895833!
        '
        'Text448
        '
        Me.Text448.DataField = "ChildName"
        Me.Text448.Height = 0.1666667!
        Me.Text448.Left = 7.25!
        Me.Text448.Name = "Text448"
        Me.Text448.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Text448.Tag = ""
        Me.Text448.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.Text448.Top = 0.21875!
        Me.Text448.Width = 3.166667!
        '
        'Text675
        '
        Me.Text675.DataField = "FamilyName"
        Me.Text675.Height = 0.1666667!
        Me.Text675.Left = 7.25!
        Me.Text675.Name = "Text675"
        Me.Text675.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Text675.Tag = ""
        Me.Text675.Text = "=FixName([FamilyFirstName],[FamilyLastName],2)"
        Me.Text675.Top = 0.02083333!
        Me.Text675.Width = 3.166667!
        '
        'Text447
        '
        Me.Text447.DataField = "ProviderName"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 1.0!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text447.Tag = ""
        Me.Text447.Text = "ProviderName"
        Me.Text447.Top = 0.02083333!
        Me.Text447.Width = 2.65625!
        '
        'Label472
        '
        Me.Label472.Height = 0.1666667!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 0.04166668!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label472.Tag = ""
        Me.Label472.Text = "Provider/Payee:"
        Me.Label472.Top = 0.02083333!
        Me.Label472.Width = 0.8958333!
        '
        'Line476
        '
        Me.Line476.Height = 0.0!
        Me.Line476.Left = 0.0!
        Me.Line476.LineWeight = 0.0!
        Me.Line476.Name = "Line476"
        Me.Line476.Tag = ""
        Me.Line476.Top = 0.1875!
        Me.Line476.Width = 10.46875!
        Me.Line476.X1 = 0.0!
        Me.Line476.X2 = 10.46875!
        Me.Line476.Y1 = 0.1875!
        Me.Line476.Y2 = 0.1875!
        '
        'Line477
        '
        Me.Line477.Height = 0.0!
        Me.Line477.Left = 0.0!
        Me.Line477.LineWeight = 0.0!
        Me.Line477.Name = "Line477"
        Me.Line477.Tag = ""
        Me.Line477.Top = 0.3847222!
        Me.Line477.Width = 10.46806!
        Me.Line477.X1 = 0.0!
        Me.Line477.X2 = 10.46806!
        Me.Line477.Y1 = 0.3847222!
        Me.Line477.Y2 = 0.3847222!
        '
        'Line482
        '
        Me.Line482.Height = 0.6041667!
        Me.Line482.Left = 3.708333!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.0!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 3.708333!
        Me.Line482.X2 = 3.708333!
        Me.Line482.Y1 = 0.0!
        Me.Line482.Y2 = 0.6041667!
        '
        'Line485
        '
        Me.Line485.Height = 0.6041667!
        Me.Line485.Left = 6.541667!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.0!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 6.541667!
        Me.Line485.X2 = 6.541667!
        Me.Line485.Y1 = 0.0!
        Me.Line485.Y2 = 0.6041667!
        '
        'Label487
        '
        Me.Label487.Height = 0.1666667!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 6.583333!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label487.Tag = ""
        Me.Label487.Text = "Child ID#:"
        Me.Label487.Top = 0.4166667!
        Me.Label487.Width = 0.6145833!
        '
        'Line583
        '
        Me.Line583.Height = 0.0!
        Me.Line583.Left = 0.0!
        Me.Line583.LineWeight = 0.0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 0.5902778!
        Me.Line583.Width = 10.46806!
        Me.Line583.X1 = 0.0!
        Me.Line583.X2 = 10.46806!
        Me.Line583.Y1 = 0.5902778!
        Me.Line583.Y2 = 0.5902778!
        '
        'Label586
        '
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 3.75!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label586.Tag = ""
        Me.Label586.Text = "Provider ID#:"
        Me.Label586.Top = 0.03125!
        Me.Label586.Width = 1.1875!
        '
        'Text587
        '
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 5.083333!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 0.03125!
        Me.Text587.Width = 1.385417!
        '
        'Label481
        '
        Me.Label481.Height = 0.1666667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 6.583333!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "Child:"
        Me.Label481.Top = 0.2291667!
        Me.Label481.Width = 0.6145833!
        '
        'Label676
        '
        Me.Label676.Height = 0.1666667!
        Me.Label676.HyperLink = Nothing
        Me.Label676.Left = 6.583333!
        Me.Label676.Name = "Label676"
        Me.Label676.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label676.Tag = ""
        Me.Label676.Text = "Parent:"
        Me.Label676.Top = 0.03125!
        Me.Label676.Width = 0.46875!
        '
        'Text446
        '
        Me.Text446.DataField = "ProviderAddress"
        Me.Text446.Height = 0.1666667!
        Me.Text446.Left = 1.0!
        Me.Text446.Name = "Text446"
        Me.Text446.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & For" &
    "matField([ProviderZipCode],""ZipCode"")"
        Me.Text446.Top = 0.2291667!
        Me.Text446.Width = 2.645833!
        '
        'Label483
        '
        Me.Label483.Height = 0.1666667!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 0.04166668!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = "Address:"
        Me.Label483.Top = 0.2291667!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
