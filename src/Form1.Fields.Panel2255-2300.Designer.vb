Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2255 As System.Windows.Forms.Panel
    Friend WithEvents Panel2256 As System.Windows.Forms.Panel
    Friend WithEvents Panel2257 As System.Windows.Forms.Panel
    Friend WithEvents Panel2258 As System.Windows.Forms.Panel
    Friend WithEvents Panel2259 As System.Windows.Forms.Panel
    Friend WithEvents Panel2260 As System.Windows.Forms.Panel
    Friend WithEvents Panel2261 As System.Windows.Forms.Panel
    Friend WithEvents Panel2262 As System.Windows.Forms.Panel
    Friend WithEvents Panel2263 As System.Windows.Forms.Panel
    Friend WithEvents Panel2264 As System.Windows.Forms.Panel
    Friend WithEvents Panel2265 As System.Windows.Forms.Panel
    Friend WithEvents Panel2266 As System.Windows.Forms.Panel
    Friend WithEvents Panel2267 As System.Windows.Forms.Panel
    Friend WithEvents Panel2268 As System.Windows.Forms.Panel
    Friend WithEvents Panel2269 As System.Windows.Forms.Panel
    Friend WithEvents Panel2270 As System.Windows.Forms.Panel
    Friend WithEvents Panel2271 As System.Windows.Forms.Panel
    Friend WithEvents Panel2272 As System.Windows.Forms.Panel
    Friend WithEvents Panel2273 As System.Windows.Forms.Panel
    Friend WithEvents Panel2274 As System.Windows.Forms.Panel
    Friend WithEvents Panel2275 As System.Windows.Forms.Panel
    Friend WithEvents Panel2276 As System.Windows.Forms.Panel
    Friend WithEvents Panel2277 As System.Windows.Forms.Panel
    Friend WithEvents Panel2278 As System.Windows.Forms.Panel
    Friend WithEvents Panel2279 As System.Windows.Forms.Panel
    Friend WithEvents Panel2280 As System.Windows.Forms.Panel
    Friend WithEvents Panel2281 As System.Windows.Forms.Panel
    Friend WithEvents Panel2282 As System.Windows.Forms.Panel
    Friend WithEvents Panel2283 As System.Windows.Forms.Panel
    Friend WithEvents Panel2284 As System.Windows.Forms.Panel
    Friend WithEvents Panel2285 As System.Windows.Forms.Panel
    Friend WithEvents Panel2286 As System.Windows.Forms.Panel
    Friend WithEvents Panel2287 As System.Windows.Forms.Panel
    Friend WithEvents Panel2288 As System.Windows.Forms.Panel
    Friend WithEvents Panel2289 As System.Windows.Forms.Panel
    Friend WithEvents Panel2290 As System.Windows.Forms.Panel
    Friend WithEvents Panel2291 As System.Windows.Forms.Panel
    Friend WithEvents Panel2292 As System.Windows.Forms.Panel
    Friend WithEvents Panel2293 As System.Windows.Forms.Panel
    Friend WithEvents Panel2294 As System.Windows.Forms.Panel
    Friend WithEvents Panel2295 As System.Windows.Forms.Panel
    Friend WithEvents Panel2296 As System.Windows.Forms.Panel
    Friend WithEvents Panel2297 As System.Windows.Forms.Panel
    Friend WithEvents Panel2298 As System.Windows.Forms.Panel
    Friend WithEvents Panel2299 As System.Windows.Forms.Panel
    Friend WithEvents Panel2300 As System.Windows.Forms.Panel

End Class
