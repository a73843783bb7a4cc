using Microsoft.VisualBasic.CompilerServices;

namespace RosettaExtra
{
    public partial class Dialog3 : System.Windows.Forms.Form
    {

        internal virtual System.Windows.Forms.Label Label1956 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1955 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1954 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1953 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1952 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1951 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1950 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1958 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1978 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1977 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1976 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1975 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1974 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1973 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1972 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1971 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1970 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1969 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1968 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1967 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1966 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1965 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1964 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1963 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1962 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1961 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1960 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1959 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2002 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2001 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2000 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1999 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1998 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1997 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1996 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1995 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1994 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1993 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1992 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1991 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1990 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1989 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1988 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1987 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1986 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1985 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1984 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1983 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1982 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1981 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1980 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label1979 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2112 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2111 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2110 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2109 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2108 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2107 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2106 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2105 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2104 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2103 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2102 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2101 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2099 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2098 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2097 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2096 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2095 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2094 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2093 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2092 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2091 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2090 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2089 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2088 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2087 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2086 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2085 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2084 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2083 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2082 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2081 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2080 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2079 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2078 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2077 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2076 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2075 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2074 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2073 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2072 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2071 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2070 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2069 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2068 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2067 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2066 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2065 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2064 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2063 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2062 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2061 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2060 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2059 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2058 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2057 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2056 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2055 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2054 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2053 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2052 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
        internal virtual System.Windows.Forms.Label Label2051 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set; }
    }
}
