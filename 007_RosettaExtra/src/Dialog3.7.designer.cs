using Microsoft.VisualBasic;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace RosettaExtra
{
    public partial class Dialog3 : System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.Label Label1781 
        {
            get
            {
                return _Label1781;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1781 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1780 
        {
            get
            {
                return _Label1780;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1780 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1779 
        {
            get
            {
                return _Label1779;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1779 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1778 
        {
            get
            {
                return _Label1778;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1778 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1777 
        {
            get
            {
                return _Label1777;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1777 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1776 
        {
            get
            {
                return _Label1776;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1776 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1775 
        {
            get
            {
                return _Label1775;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1775 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1774 
        {
            get
            {
                return _Label1774;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1774 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1773 
        {
            get
            {
                return _Label1773;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1773 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1772 
        {
            get
            {
                return _Label1772;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1772 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1771 
        {
            get
            {
                return _Label1771;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1771 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1770 
        {
            get
            {
                return _Label1770;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1770 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1769 
        {
            get
            {
                return _Label1769;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1769 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1768 
        {
            get
            {
                return _Label1768;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1768 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1767 
        {
            get
            {
                return _Label1767;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1767 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1766 
        {
            get
            {
                return _Label1766;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1766 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1765 
        {
            get
            {
                return _Label1765;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1765 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1764 
        {
            get
            {
                return _Label1764;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1764 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1763 
        {
            get
            {
                return _Label1763;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1763 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1762 
        {
            get
            {
                return _Label1762;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1762 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1761 
        {
            get
            {
                return _Label1761;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1761 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1760 
        {
            get
            {
                return _Label1760;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1760 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1759 
        {
            get
            {
                return _Label1759;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1759 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1758 
        {
            get
            {
                return _Label1758;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1758 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1757 
        {
            get
            {
                return _Label1757;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1757 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1756 
        {
            get
            {
                return _Label1756;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1756 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1755 
        {
            get
            {
                return _Label1755;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1755 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1754 
        {
            get
            {
                return _Label1754;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1754 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1753 
        {
            get
            {
                return _Label1753;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1753 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1752 
        {
            get
            {
                return _Label1752;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1752 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1751 
        {
            get
            {
                return _Label1751;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1751 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1750 
        {
            get
            {
                return _Label1750;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1750 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1749 
        {
            get
            {
                return _Label1749;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1749 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1748 
        {
            get
            {
                return _Label1748;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1748 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1747 
        {
            get
            {
                return _Label1747;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1747 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1746 
        {
            get
            {
                return _Label1746;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1746 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1745 
        {
            get
            {
                return _Label1745;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1745 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1744 
        {
            get
            {
                return _Label1744;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1744 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1878 
        {
            get
            {
                return _Label1878;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1878 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1877 
        {
            get
            {
                return _Label1877;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1877 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1876 
        {
            get
            {
                return _Label1876;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1876 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1826 
        {
            get
            {
                return _Label1826;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1826 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1887 
        {
            get
            {
                return _Label1887;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1887 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1886 
        {
            get
            {
                return _Label1886;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1886 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1885 
        {
            get
            {
                return _Label1885;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1885 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1884 
        {
            get
            {
                return _Label1884;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1884 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1883 
        {
            get
            {
                return _Label1883;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1883 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1882 
        {
            get
            {
                return _Label1882;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1882 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1881 
        {
            get
            {
                return _Label1881;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1881 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1880 
        {
            get
            {
                return _Label1880;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1880 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1879 
        {
            get
            {
                return _Label1879;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1879 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1919 
        {
            get
            {
                return _Label1919;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1919 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1918 
        {
            get
            {
                return _Label1918;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1918 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1917 
        {
            get
            {
                return _Label1917;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1917 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1916 
        {
            get
            {
                return _Label1916;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1916 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1915 
        {
            get
            {
                return _Label1915;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1915 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1914 
        {
            get
            {
                return _Label1914;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1914 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1913 
        {
            get
            {
                return _Label1913;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1913 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1912 
        {
            get
            {
                return _Label1912;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1912 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1911 
        {
            get
            {
                return _Label1911;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1911 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1910 
        {
            get
            {
                return _Label1910;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1910 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1909 
        {
            get
            {
                return _Label1909;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1909 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1908 
        {
            get
            {
                return _Label1908;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1908 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1907 
        {
            get
            {
                return _Label1907;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1907 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1906 
        {
            get
            {
                return _Label1906;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1906 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1905 
        {
            get
            {
                return _Label1905;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1905 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1904 
        {
            get
            {
                return _Label1904;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1904 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1903 
        {
            get
            {
                return _Label1903;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1903 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1902 
        {
            get
            {
                return _Label1902;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1902 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1901 
        {
            get
            {
                return _Label1901;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1901 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1900 
        {
            get
            {
                return _Label1900;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1900 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1899 
        {
            get
            {
                return _Label1899;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1899 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1898 
        {
            get
            {
                return _Label1898;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1898 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1897 
        {
            get
            {
                return _Label1897;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1897 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1896 
        {
            get
            {
                return _Label1896;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1896 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1895 
        {
            get
            {
                return _Label1895;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1895 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1894 
        {
            get
            {
                return _Label1894;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1894 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1893 
        {
            get
            {
                return _Label1893;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1893 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1892 
        {
            get
            {
                return _Label1892;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1892 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1891 
        {
            get
            {
                return _Label1891;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1891 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1890 
        {
            get
            {
                return _Label1890;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1890 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1889 
        {
            get
            {
                return _Label1889;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1889 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1888 
        {
            get
            {
                return _Label1888;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1888 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1937 
        {
            get
            {
                return _Label1937;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1937 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1936 
        {
            get
            {
                return _Label1936;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1936 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1935 
        {
            get
            {
                return _Label1935;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1935 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1934 
        {
            get
            {
                return _Label1934;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1934 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1933 
        {
            get
            {
                return _Label1933;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1933 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1932 
        {
            get
            {
                return _Label1932;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1932 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1931 
        {
            get
            {
                return _Label1931;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1931 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1930 
        {
            get
            {
                return _Label1930;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1930 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1929 
        {
            get
            {
                return _Label1929;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1929 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1928 
        {
            get
            {
                return _Label1928;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1928 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1927 
        {
            get
            {
                return _Label1927;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1927 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1926 
        {
            get
            {
                return _Label1926;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1926 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1925 
        {
            get
            {
                return _Label1925;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1925 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1924 
        {
            get
            {
                return _Label1924;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1924 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1923 
        {
            get
            {
                return _Label1923;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1923 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1922 
        {
            get
            {
                return _Label1922;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1922 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1921 
        {
            get
            {
                return _Label1921;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1921 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1920 
        {
            get
            {
                return _Label1920;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1920 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1948 
        {
            get
            {
                return _Label1948;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1948 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1947 
        {
            get
            {
                return _Label1947;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1947 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1946 
        {
            get
            {
                return _Label1946;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1946 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1945 
        {
            get
            {
                return _Label1945;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1945 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1944 
        {
            get
            {
                return _Label1944;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1944 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1943 
        {
            get
            {
                return _Label1943;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1943 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1942 
        {
            get
            {
                return _Label1942;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1942 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1941 
        {
            get
            {
                return _Label1941;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1941 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1940 
        {
            get
            {
                return _Label1940;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1940 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1939 
        {
            get
            {
                return _Label1939;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1939 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1938 
        {
            get
            {
                return _Label1938;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1938 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1949 
        {
            get
            {
                return _Label1949;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1949 = value;
            }
        }
    
        internal virtual System.Windows.Forms.Label Label1957 
        {
            get
            {
                return _Label1957;
            }
        
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1957 = value;
            }
        }
    }
}
