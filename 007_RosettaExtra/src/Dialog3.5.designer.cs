using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace RosettaExtra
{
	public partial class Dialog3 : Form
	{

		internal virtual Label Label1499 { get { return _Label1499; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1499 = value; } }

		internal virtual Label Label1498 { get { return _Label1498; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1498 = value; } }

		internal virtual Label Label1497 { get { return _Label1497; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1497 = value; } }

		internal virtual Label Label1496 { get { return _Label1496; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1496 = value; } }

		internal virtual Label Label1495 { get { return _Label1495; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1495 = value; } }

		internal virtual Label Label1494 { get { return _Label1494; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1494 = value; } }

		internal virtual Label Label1493 { get { return _Label1493; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1493 = value; } }

		internal virtual Label Label1492 { get { return _Label1492; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1492 = value; } }

		internal virtual Label Label1491 { get { return _Label1491; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1491 = value; } }

		internal virtual Label Label1490 { get { return _Label1490; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1490 = value; } }

		internal virtual Label Label1489 { get { return _Label1489; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1489 = value; } }

		internal virtual Label Label1488 { get { return _Label1488; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1488 = value; } }

		internal virtual Label Label1487 { get { return _Label1487; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1487 = value; } }

		internal virtual Label Label1486 { get { return _Label1486; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1486 = value; } }

		internal virtual Label Label1485 { get { return _Label1485; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1485 = value; } }

		internal virtual Label Label1484 { get { return _Label1484; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1484 = value; } }

		internal virtual Label Label1483 { get { return _Label1483; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1483 = value; } }

		internal virtual Label Label1482 { get { return _Label1482; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1482 = value; } }

		internal virtual Label Label1481 { get { return _Label1481; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1481 = value; } }

		internal virtual Label Label1480 { get { return _Label1480; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1480 = value; } }

		internal virtual Label Label1479 { get { return _Label1479; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1479 = value; } }

		internal virtual Label Label1478 { get { return _Label1478; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1478 = value; } }

		internal virtual Label Label1477 { get { return _Label1477; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1477 = value; } }

		internal virtual Label Label1601 { get { return _Label1601; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1601 = value; } }

		internal virtual Label Label1600 { get { return _Label1600; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1600 = value; } }

		internal virtual Label Label1599 { get { return _Label1599; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1599 = value; } }

		internal virtual Label Label1598 { get { return _Label1598; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1598 = value; } }

		internal virtual Label Label1597 { get { return _Label1597; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1597 = value; } }

		internal virtual Label Label1596 { get { return _Label1596; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1596 = value; } }

		internal virtual Label Label1595 { get { return _Label1595; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1595 = value; } }

		internal virtual Label Label1594 { get { return _Label1594; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1594 = value; } }

		internal virtual Label Label1593 { get { return _Label1593; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1593 = value; } }

		internal virtual Label Label1592 { get { return _Label1592; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1592 = value; } }

		internal virtual Label Label1591 { get { return _Label1591; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1591 = value; } }

		internal virtual Label Label1590 { get { return _Label1590; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1590 = value; } }

		internal virtual Label Label1589 { get { return _Label1589; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1589 = value; } }

		internal virtual Label Label1588 { get { return _Label1588; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1588 = value; } }

		internal virtual Label Label1587 { get { return _Label1587; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1587 = value; } }

		internal virtual Label Label1586 { get { return _Label1586; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1586 = value; } }

		internal virtual Label Label1585 { get { return _Label1585; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1585 = value; } }

		internal virtual Label Label1584 { get { return _Label1584; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1584 = value; } }

		internal virtual Label Label1583 { get { return _Label1583; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1583 = value; } }

		internal virtual Label Label1582 { get { return _Label1582; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1582 = value; } }

		internal virtual Label Label1581 { get { return _Label1581; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1581 = value; } }

		internal virtual Label Label1580 { get { return _Label1580; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1580 = value; } }

		internal virtual Label Label1579 { get { return _Label1579; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1579 = value; } }

		internal virtual Label Label1578 { get { return _Label1578; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1578 = value; } }

		internal virtual Label Label1577 { get { return _Label1577; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1577 = value; } }

		internal virtual Label Label1576 { get { return _Label1576; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1576 = value; } }

		internal virtual Label Label1575 { get { return _Label1575; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1575 = value; } }

		internal virtual Label Label1574 { get { return _Label1574; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1574 = value; } }

		internal virtual Label Label1573 { get { return _Label1573; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1573 = value; } }

		internal virtual Label Label1572 { get { return _Label1572; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1572 = value; } }

		internal virtual Label Label1571 { get { return _Label1571; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1571 = value; } }

		internal virtual Label Label1570 { get { return _Label1570; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1570 = value; } }

		internal virtual Label Label1569 { get { return _Label1569; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1569 = value; } }

		internal virtual Label Label1568 { get { return _Label1568; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1568 = value; } }

		internal virtual Label Label1567 { get { return _Label1567; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1567 = value; } }

		internal virtual Label Label1566 { get { return _Label1566; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1566 = value; } }

		internal virtual Label Label1565 { get { return _Label1565; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1565 = value; } }

		internal virtual Label Label1564 { get { return _Label1564; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1564 = value; } }

		internal virtual Label Label1563 { get { return _Label1563; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1563 = value; } }

		internal virtual Label Label1562 { get { return _Label1562; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1562 = value; } }

		internal virtual Label Label1561 { get { return _Label1561; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1561 = value; } }

		internal virtual Label Label1560 { get { return _Label1560; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1560 = value; } }

		internal virtual Label Label1559 { get { return _Label1559; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1559 = value; } }

		internal virtual Label Label1558 { get { return _Label1558; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1558 = value; } }

		internal virtual Label Label1557 { get { return _Label1557; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1557 = value; } }

		internal virtual Label Label1556 { get { return _Label1556; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1556 = value; } }

		internal virtual Label Label1555 { get { return _Label1555; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1555 = value; } }

		internal virtual Label Label1554 { get { return _Label1554; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1554 = value; } }

		internal virtual Label Label1553 { get { return _Label1553; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1553 = value; } }

		internal virtual Label Label1552 { get { return _Label1552; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1552 = value; } }

		internal virtual Label Label1551 { get { return _Label1551; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1551 = value; } }

		internal virtual Label Label1550 { get { return _Label1550; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1550 = value; } }

		internal virtual Label Label1549 { get { return _Label1549; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1549 = value; } }

		internal virtual Label Label1548 { get { return _Label1548; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1548 = value; } }

		internal virtual Label Label1547 { get { return _Label1547; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1547 = value; } }

		internal virtual Label Label1546 { get { return _Label1546; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1546 = value; } }

		internal virtual Label Label1545 { get { return _Label1545; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1545 = value; } }

		internal virtual Label Label1544 { get { return _Label1544; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1544 = value; } }

		internal virtual Label Label1543 { get { return _Label1543; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1543 = value; } }

		internal virtual Label Label1612
		{
			get
			{
				return _Label1612;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1612 != null)
				{
					_Label1612.MouseLeave -= value2;
					_Label1612.MouseEnter -= value3;
				}
				_Label1612 = value;
				if (_Label1612 != null)
				{
					_Label1612.MouseLeave += value2;
					_Label1612.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1611
		{
			get
			{
				return _Label1611;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1611 != null)
				{
					_Label1611.MouseLeave -= value2;
					_Label1611.MouseEnter -= value3;
				}
				_Label1611 = value;
				if (_Label1611 != null)
				{
					_Label1611.MouseLeave += value2;
					_Label1611.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1610
		{
			get
			{
				return _Label1610;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1610 != null)
				{
					_Label1610.MouseLeave -= value2;
					_Label1610.MouseEnter -= value3;
				}
				_Label1610 = value;
				if (_Label1610 != null)
				{
					_Label1610.MouseLeave += value2;
					_Label1610.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1609
		{
			get
			{
				return _Label1609;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1609 != null)
				{
					_Label1609.MouseLeave -= value2;
					_Label1609.MouseEnter -= value3;
				}
				_Label1609 = value;
				if (_Label1609 != null)
				{
					_Label1609.MouseLeave += value2;
					_Label1609.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1608
		{
			get
			{
				return _Label1608;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1608 != null)
				{
					_Label1608.MouseLeave -= value2;
					_Label1608.MouseEnter -= value3;
				}
				_Label1608 = value;
				if (_Label1608 != null)
				{
					_Label1608.MouseLeave += value2;
					_Label1608.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1607
		{
			get
			{
				return _Label1607;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1607 != null)
				{
					_Label1607.MouseLeave -= value2;
					_Label1607.MouseEnter -= value3;
				}
				_Label1607 = value;
				if (_Label1607 != null)
				{
					_Label1607.MouseLeave += value2;
					_Label1607.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1606
		{
			get
			{
				return _Label1606;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1606 != null)
				{
					_Label1606.MouseLeave -= value2;
					_Label1606.MouseEnter -= value3;
				}
				_Label1606 = value;
				if (_Label1606 != null)
				{
					_Label1606.MouseLeave += value2;
					_Label1606.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1605
		{
			get
			{
				return _Label1605;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1605 != null)
				{
					_Label1605.MouseLeave -= value2;
					_Label1605.MouseEnter -= value3;
				}
				_Label1605 = value;
				if (_Label1605 != null)
				{
					_Label1605.MouseLeave += value2;
					_Label1605.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1604
		{
			get
			{
				return _Label1604;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1604 != null)
				{
					_Label1604.MouseLeave -= value2;
					_Label1604.MouseEnter -= value3;
				}
				_Label1604 = value;
				if (_Label1604 != null)
				{
					_Label1604.MouseLeave += value2;
					_Label1604.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1603
		{
			get
			{
				return _Label1603;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = LabelFontChange_MouseLeave;
				EventHandler value3 = LabelFontChange_MouseEnter;
				if (_Label1603 != null)
				{
					_Label1603.MouseLeave -= value2;
					_Label1603.MouseEnter -= value3;
				}
				_Label1603 = value;
				if (_Label1603 != null)
				{
					_Label1603.MouseLeave += value2;
					_Label1603.MouseEnter += value3;
				}
			}
		}

		internal virtual Label Label1602 { get { return _Label1602; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1602 = value; } }

		internal virtual Label Label1646 { get { return _Label1646; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1646 = value; } }

		internal virtual Label Label1645 { get { return _Label1645; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1645 = value; } }

		internal virtual Label Label1644 { get { return _Label1644; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1644 = value; } }

		internal virtual Label Label1643 { get { return _Label1643; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1643 = value; } }

		internal virtual Label Label1642 { get { return _Label1642; } [MethodImpl(MethodImplOptions.Synchronized)]set { _Label1642 = value; } }

	}
}
