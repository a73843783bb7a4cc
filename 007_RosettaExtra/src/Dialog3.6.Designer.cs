namespace RosettaExtra
{
    public partial class Dialog3 : global::System.Windows.Forms.Form
    {
        internal virtual global::System.Windows.Forms.Label Label1641
        {
            get
            {
                return this._Label1641;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1641 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1640
        {
            get
            {
                return this._Label1640;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1640 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1639
        {
            get
            {
                return this._Label1639;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1639 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1638
        {
            get
            {
                return this._Label1638;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1638 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1637
        {
            get
            {
                return this._Label1637;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1637 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1636
        {
            get
            {
                return this._Label1636;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1636 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1635
        {
            get
            {
                return this._Label1635;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1635 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1634
        {
            get
            {
                return this._Label1634;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1634 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1633
        {
            get
            {
                return this._Label1633;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1633 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1632
        {
            get
            {
                return this._Label1632;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1632 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1631
        {
            get
            {
                return this._Label1631;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1631 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1630
        {
            get
            {
                return this._Label1630;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1630 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1629
        {
            get
            {
                return this._Label1629;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1629 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1628
        {
            get
            {
                return this._Label1628;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1628 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1627
        {
            get
            {
                return this._Label1627;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1627 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1626
        {
            get
            {
                return this._Label1626;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1626 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1625
        {
            get
            {
                return this._Label1625;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1625 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1624
        {
            get
            {
                return this._Label1624;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1624 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1623
        {
            get
            {
                return this._Label1623;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1623 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1622
        {
            get
            {
                return this._Label1622;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1622 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1621
        {
            get
            {
                return this._Label1621;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1621 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1620
        {
            get
            {
                return this._Label1620;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1620 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1619
        {
            get
            {
                return this._Label1619;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1619 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1618
        {
            get
            {
                return this._Label1618;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1618 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1617
        {
            get
            {
                return this._Label1617;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1617 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1616
        {
            get
            {
                return this._Label1616;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1616 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1615
        {
            get
            {
                return this._Label1615;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1615 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1614
        {
            get
            {
                return this._Label1614;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1614 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1613
        {
            get
            {
                return this._Label1613;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1613 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1660
        {
            get
            {
                return this._Label1660;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1660 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1659
        {
            get
            {
                return this._Label1659;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1659 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1658
        {
            get
            {
                return this._Label1658;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1658 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1657
        {
            get
            {
                return this._Label1657;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1657 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1656
        {
            get
            {
                return this._Label1656;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1656 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1655
        {
            get
            {
                return this._Label1655;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1655 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1654
        {
            get
            {
                return this._Label1654;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1654 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1653
        {
            get
            {
                return this._Label1653;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1653 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1652
        {
            get
            {
                return this._Label1652;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1652 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1651
        {
            get
            {
                return this._Label1651;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1651 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1650
        {
            get
            {
                return this._Label1650;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1650 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1649
        {
            get
            {
                return this._Label1649;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1649 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1648
        {
            get
            {
                return this._Label1648;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1648 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1647
        {
            get
            {
                return this._Label1647;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1647 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1731
        {
            get
            {
                return this._Label1731;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1731 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1730
        {
            get
            {
                return this._Label1730;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1730 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1729
        {
            get
            {
                return this._Label1729;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1729 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1728
        {
            get
            {
                return this._Label1728;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1728 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1727
        {
            get
            {
                return this._Label1727;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1727 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1726
        {
            get
            {
                return this._Label1726;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1726 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1725
        {
            get
            {
                return this._Label1725;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1725 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1724
        {
            get
            {
                return this._Label1724;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1724 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1723
        {
            get
            {
                return this._Label1723;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1723 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1722
        {
            get
            {
                return this._Label1722;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1722 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1721
        {
            get
            {
                return this._Label1721;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1721 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1691
        {
            get
            {
                return this._Label1691;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1691 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1690
        {
            get
            {
                return this._Label1690;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1690 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1689
        {
            get
            {
                return this._Label1689;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1689 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1688
        {
            get
            {
                return this._Label1688;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1688 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1687
        {
            get
            {
                return this._Label1687;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1687 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1686
        {
            get
            {
                return this._Label1686;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1686 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1685
        {
            get
            {
                return this._Label1685;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1685 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1684
        {
            get
            {
                return this._Label1684;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1684 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1683
        {
            get
            {
                return this._Label1683;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1683 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1682
        {
            get
            {
                return this._Label1682;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1682 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1681
        {
            get
            {
                return this._Label1681;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1681 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1680
        {
            get
            {
                return this._Label1680;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1680 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1679
        {
            get
            {
                return this._Label1679;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1679 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1678
        {
            get
            {
                return this._Label1678;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1678 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1677
        {
            get
            {
                return this._Label1677;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1677 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1676
        {
            get
            {
                return this._Label1676;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1676 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1675
        {
            get
            {
                return this._Label1675;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1675 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1674
        {
            get
            {
                return this._Label1674;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1674 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1673
        {
            get
            {
                return this._Label1673;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1673 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1672
        {
            get
            {
                return this._Label1672;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1672 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1671
        {
            get
            {
                return this._Label1671;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1671 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1670
        {
            get
            {
                return this._Label1670;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1670 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1669
        {
            get
            {
                return this._Label1669;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1669 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1668
        {
            get
            {
                return this._Label1668;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1668 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1667
        {
            get
            {
                return this._Label1667;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1667 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1666
        {
            get
            {
                return this._Label1666;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1666 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1665
        {
            get
            {
                return this._Label1665;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1665 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1664
        {
            get
            {
                return this._Label1664;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1664 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1663
        {
            get
            {
                return this._Label1663;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1663 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1662
        {
            get
            {
                return this._Label1662;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1662 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1661
        {
            get
            {
                return this._Label1661;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1661 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1720
        {
            get
            {
                return this._Label1720;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1720 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1719
        {
            get
            {
                return this._Label1719;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1719 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1718
        {
            get
            {
                return this._Label1718;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1718 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1717
        {
            get
            {
                return this._Label1717;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1717 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1716
        {
            get
            {
                return this._Label1716;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1716 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1715
        {
            get
            {
                return this._Label1715;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1715 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1714
        {
            get
            {
                return this._Label1714;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1714 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1713
        {
            get
            {
                return this._Label1713;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1713 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1712
        {
            get
            {
                return this._Label1712;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1712 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1711
        {
            get
            {
                return this._Label1711;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1711 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1710
        {
            get
            {
                return this._Label1710;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1710 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1709
        {
            get
            {
                return this._Label1709;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1709 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1708
        {
            get
            {
                return this._Label1708;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1708 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1707
        {
            get
            {
                return this._Label1707;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1707 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1706
        {
            get
            {
                return this._Label1706;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1706 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1705
        {
            get
            {
                return this._Label1705;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1705 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1704
        {
            get
            {
                return this._Label1704;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1704 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1703
        {
            get
            {
                return this._Label1703;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1703 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1702
        {
            get
            {
                return this._Label1702;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1702 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1701
        {
            get
            {
                return this._Label1701;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1701 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1700
        {
            get
            {
                return this._Label1700;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1700 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1699
        {
            get
            {
                return this._Label1699;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1699 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1698
        {
            get
            {
                return this._Label1698;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1698 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1697
        {
            get
            {
                return this._Label1697;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1697 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1696
        {
            get
            {
                return this._Label1696;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1696 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1695
        {
            get
            {
                return this._Label1695;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1695 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1694
        {
            get
            {
                return this._Label1694;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1694 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1693
        {
            get
            {
                return this._Label1693;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1693 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label1692
        {
            get
            {
                return this._Label1692;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1692 = value;
            }
        }
    }
}
