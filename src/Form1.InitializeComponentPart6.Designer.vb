Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'GridPanel1600
        '
        Me.GridPanel1600.Controls.Add(Me.Panel2408)
        Me.GridPanel1600.Controls.Add(Me.Panel2409)
        Me.GridPanel1600.Controls.Add(Me.Panel2410)
        Me.GridPanel1600.Controls.Add(Me.Panel2411)
        Me.GridPanel1600.Controls.Add(Me.Panel2412)
        Me.GridPanel1600.Controls.Add(Me.Panel2413)
        Me.GridPanel1600.Controls.Add(Me.Panel2414)
        Me.GridPanel1600.Controls.Add(Me.Panel2415)
        Me.GridPanel1600.Controls.Add(Me.Panel2416)
        Me.GridPanel1600.Controls.Add(Me.Panel2417)
        Me.GridPanel1600.Controls.Add(Me.Panel2418)
        Me.GridPanel1600.Controls.Add(Me.Panel2419)
        Me.GridPanel1600.Controls.Add(Me.Panel2420)
        Me.GridPanel1600.Controls.Add(Me.Panel2421)
        Me.GridPanel1600.Controls.Add(Me.Panel2422)
        Me.GridPanel1600.Controls.Add(Me.Panel2423)
        Me.GridPanel1600.Controls.Add(Me.Panel2424)
        Me.GridPanel1600.Controls.Add(Me.Panel2425)
        Me.GridPanel1600.Controls.Add(Me.Panel2426)
        Me.GridPanel1600.Controls.Add(Me.Panel2427)
        Me.GridPanel1600.Controls.Add(Me.Panel2428)
        Me.GridPanel1600.Controls.Add(Me.Panel2429)
        Me.GridPanel1600.Controls.Add(Me.Panel2430)
        Me.GridPanel1600.Controls.Add(Me.Panel2431)
        Me.GridPanel1600.Controls.Add(Me.Panel2432)
        Me.GridPanel1600.Controls.Add(Me.Panel2433)
        Me.GridPanel1600.Controls.Add(Me.Panel2434)
        Me.GridPanel1600.Controls.Add(Me.Panel2435)
        Me.GridPanel1600.Controls.Add(Me.Panel2436)
        Me.GridPanel1600.Controls.Add(Me.Panel2437)
        Me.GridPanel1600.Controls.Add(Me.Panel2438)
        Me.GridPanel1600.Controls.Add(Me.Panel2439)
        Me.GridPanel1600.Controls.Add(Me.Panel2440)
        Me.GridPanel1600.Controls.Add(Me.Panel2441)
        Me.GridPanel1600.Controls.Add(Me.Panel2442)
        Me.GridPanel1600.Controls.Add(Me.Panel2443)
        Me.GridPanel1600.Controls.Add(Me.Panel2444)
        Me.GridPanel1600.Controls.Add(Me.Panel2445)
        Me.GridPanel1600.Controls.Add(Me.Panel2446)
        Me.GridPanel1600.Controls.Add(Me.Panel2447)
        Me.GridPanel1600.Controls.Add(Me.Panel2448)
        Me.GridPanel1600.Controls.Add(Me.Panel2449)
        Me.GridPanel1600.Controls.Add(Me.Panel2450)
        Me.GridPanel1600.Controls.Add(Me.Panel2451)
        Me.GridPanel1600.Controls.Add(Me.Panel2452)
        Me.GridPanel1600.Controls.Add(Me.Panel2453)
        Me.GridPanel1600.Controls.Add(Me.Panel2454)
        Me.GridPanel1600.Controls.Add(Me.Panel2455)
        Me.GridPanel1600.Controls.Add(Me.Panel2456)
        Me.GridPanel1600.Controls.Add(Me.Panel2457)
        Me.GridPanel1600.Controls.Add(Me.Panel2458)
        Me.GridPanel1600.Controls.Add(Me.Panel2459)
        Me.GridPanel1600.Controls.Add(Me.Panel2460)
        Me.GridPanel1600.Controls.Add(Me.Panel2461)
        Me.GridPanel1600.Controls.Add(Me.Panel2462)
        Me.GridPanel1600.Controls.Add(Me.Panel2463)
        Me.GridPanel1600.Controls.Add(Me.Panel2464)
        Me.GridPanel1600.Controls.Add(Me.Panel2465)
        Me.GridPanel1600.Controls.Add(Me.Panel2466)
        Me.GridPanel1600.Controls.Add(Me.Panel2467)
        Me.GridPanel1600.Controls.Add(Me.Panel2468)
        Me.GridPanel1600.Controls.Add(Me.Panel2469)
        Me.GridPanel1600.Controls.Add(Me.Panel2470)
        Me.GridPanel1600.Controls.Add(Me.Panel2471)
        Me.GridPanel1600.Controls.Add(Me.Panel2472)
        Me.GridPanel1600.Controls.Add(Me.Panel2473)
        Me.GridPanel1600.Controls.Add(Me.Panel2474)
        Me.GridPanel1600.Controls.Add(Me.Panel2475)
        Me.GridPanel1600.Controls.Add(Me.Panel2476)
        Me.GridPanel1600.Controls.Add(Me.Panel2477)
        Me.GridPanel1600.Controls.Add(Me.Panel2478)
        Me.GridPanel1600.Controls.Add(Me.Panel2479)
        Me.GridPanel1600.Controls.Add(Me.Panel2480)
        Me.GridPanel1600.Controls.Add(Me.Panel2481)
        Me.GridPanel1600.Controls.Add(Me.Panel2482)
        Me.GridPanel1600.Controls.Add(Me.Panel2483)
        Me.GridPanel1600.Controls.Add(Me.Panel2484)
        Me.GridPanel1600.Controls.Add(Me.Panel2485)
        Me.GridPanel1600.Controls.Add(Me.Panel2486)
        Me.GridPanel1600.Controls.Add(Me.Panel2487)
        Me.GridPanel1600.Controls.Add(Me.Panel2488)
        Me.GridPanel1600.Controls.Add(Me.Panel2489)
        Me.GridPanel1600.Controls.Add(Me.Panel2490)
        Me.GridPanel1600.Controls.Add(Me.Panel2491)
        Me.GridPanel1600.Controls.Add(Me.Panel2492)
        Me.GridPanel1600.Controls.Add(Me.Panel2493)
        Me.GridPanel1600.Controls.Add(Me.Panel2494)
        Me.GridPanel1600.Controls.Add(Me.Panel2495)
        Me.GridPanel1600.Controls.Add(Me.Panel2496)
        Me.GridPanel1600.Controls.Add(Me.Panel2497)
        Me.GridPanel1600.Controls.Add(Me.Panel2498)
        Me.GridPanel1600.Controls.Add(Me.Panel2499)
        Me.GridPanel1600.Controls.Add(Me.Panel2500)
        Me.GridPanel1600.Controls.Add(Me.Panel2501)
        Me.GridPanel1600.Controls.Add(Me.Panel2502)
        Me.GridPanel1600.Controls.Add(Me.Panel2503)
        Me.GridPanel1600.Controls.Add(Me.Panel2504)
        Me.GridPanel1600.Controls.Add(Me.Panel2505)
        Me.GridPanel1600.Controls.Add(Me.Panel2506)
        Me.GridPanel1600.Controls.Add(Me.Panel2507)
        Me.GridPanel1600.Controls.Add(Me.Panel2508)
        Me.GridPanel1600.Controls.Add(Me.Panel2509)
        Me.GridPanel1600.Controls.Add(Me.Panel2510)
        Me.GridPanel1600.Controls.Add(Me.Panel2511)
        Me.GridPanel1600.Controls.Add(Me.Panel2512)
        Me.GridPanel1600.Controls.Add(Me.Panel2513)
        Me.GridPanel1600.Controls.Add(Me.Panel2514)
        Me.GridPanel1600.Controls.Add(Me.Panel2515)
        Me.GridPanel1600.Controls.Add(Me.Panel2516)
        Me.GridPanel1600.Controls.Add(Me.Panel2517)
        Me.GridPanel1600.Controls.Add(Me.Panel2518)
        Me.GridPanel1600.Controls.Add(Me.Panel2519)
        Me.GridPanel1600.Controls.Add(Me.Panel2520)
        Me.GridPanel1600.Controls.Add(Me.Panel2521)
        Me.GridPanel1600.Controls.Add(Me.Panel2522)
        Me.GridPanel1600.Controls.Add(Me.Panel2523)
        Me.GridPanel1600.Controls.Add(Me.Panel2524)
        Me.GridPanel1600.Controls.Add(Me.Panel2525)
        Me.GridPanel1600.Controls.Add(Me.Panel2526)
        Me.GridPanel1600.Controls.Add(Me.Panel2527)
        Me.GridPanel1600.Controls.Add(Me.Panel2528)
        Me.GridPanel1600.Controls.Add(Me.Panel2529)
        Me.GridPanel1600.Controls.Add(Me.Panel2530)
        Me.GridPanel1600.Controls.Add(Me.Panel2531)
        Me.GridPanel1600.Controls.Add(Me.Panel2532)
        Me.GridPanel1600.Controls.Add(Me.Panel2533)
        Me.GridPanel1600.Controls.Add(Me.Panel2534)
        Me.GridPanel1600.Controls.Add(Me.Panel2535)
        Me.GridPanel1600.Controls.Add(Me.Panel2536)
        Me.GridPanel1600.Controls.Add(Me.Panel2537)
        Me.GridPanel1600.Controls.Add(Me.Panel2538)
        Me.GridPanel1600.Controls.Add(Me.Panel2539)
        Me.GridPanel1600.Controls.Add(Me.Panel2540)
        Me.GridPanel1600.Controls.Add(Me.Panel2541)
        Me.GridPanel1600.Controls.Add(Me.Panel2542)
        Me.GridPanel1600.Controls.Add(Me.Panel2543)
        Me.GridPanel1600.Controls.Add(Me.Panel2544)
        Me.GridPanel1600.Controls.Add(Me.Panel2545)
        Me.GridPanel1600.Controls.Add(Me.Panel2546)
        Me.GridPanel1600.Controls.Add(Me.Panel2547)
        Me.GridPanel1600.Controls.Add(Me.Panel2548)
        Me.GridPanel1600.Controls.Add(Me.Panel2549)
        Me.GridPanel1600.Controls.Add(Me.Panel2550)
        Me.GridPanel1600.Controls.Add(Me.Panel2551)
        Me.GridPanel1600.Controls.Add(Me.Panel2552)
        Me.GridPanel1600.Controls.Add(Me.Panel2553)
        Me.GridPanel1600.Controls.Add(Me.Panel2554)
        Me.GridPanel1600.Controls.Add(Me.Panel2555)
        Me.GridPanel1600.Controls.Add(Me.Panel2556)
        Me.GridPanel1600.Controls.Add(Me.Panel2557)
        Me.GridPanel1600.Controls.Add(Me.Panel2558)
        Me.GridPanel1600.Controls.Add(Me.Panel2559)
        Me.GridPanel1600.Controls.Add(Me.Panel2560)
        Me.GridPanel1600.Controls.Add(Me.Panel2561)
        Me.GridPanel1600.Controls.Add(Me.Panel2562)
        Me.GridPanel1600.Controls.Add(Me.Panel2563)
        Me.GridPanel1600.Controls.Add(Me.Panel2564)
        Me.GridPanel1600.Controls.Add(Me.Panel2565)
        Me.GridPanel1600.Controls.Add(Me.Panel2566)
        Me.GridPanel1600.Controls.Add(Me.Panel2567)
        Me.GridPanel1600.Controls.Add(Me.Panel2568)
        Me.GridPanel1600.Controls.Add(Me.Panel2569)
        Me.GridPanel1600.Controls.Add(Me.Panel2570)
        Me.GridPanel1600.Controls.Add(Me.Panel2571)
        Me.GridPanel1600.Controls.Add(Me.Panel2572)
        Me.GridPanel1600.Controls.Add(Me.Panel2573)
        Me.GridPanel1600.Controls.Add(Me.Panel2574)
        Me.GridPanel1600.Controls.Add(Me.Panel2575)
        Me.GridPanel1600.Controls.Add(Me.Panel2576)
        Me.GridPanel1600.Controls.Add(Me.Panel2577)
        Me.GridPanel1600.Controls.Add(Me.Panel2578)
        Me.GridPanel1600.Controls.Add(Me.Panel2579)
        Me.GridPanel1600.Controls.Add(Me.Panel2580)
        Me.GridPanel1600.Controls.Add(Me.Panel2581)
        Me.GridPanel1600.Controls.Add(Me.Panel2582)
        Me.GridPanel1600.Controls.Add(Me.Panel2583)
        Me.GridPanel1600.Controls.Add(Me.Panel2584)
        Me.GridPanel1600.Controls.Add(Me.Panel2585)
        Me.GridPanel1600.Controls.Add(Me.Panel2586)
        Me.GridPanel1600.Controls.Add(Me.Panel2587)
        Me.GridPanel1600.Controls.Add(Me.Panel2588)
        Me.GridPanel1600.Controls.Add(Me.Panel2589)
        Me.GridPanel1600.Controls.Add(Me.Panel2590)
        Me.GridPanel1600.Controls.Add(Me.Panel2591)
        Me.GridPanel1600.Controls.Add(Me.Panel2592)
        Me.GridPanel1600.Controls.Add(Me.Panel2593)
        Me.GridPanel1600.Controls.Add(Me.Panel2594)
        Me.GridPanel1600.Controls.Add(Me.Panel2595)
        Me.GridPanel1600.Controls.Add(Me.Panel2596)
        Me.GridPanel1600.Controls.Add(Me.Panel2597)
        Me.GridPanel1600.Controls.Add(Me.Panel2598)
        Me.GridPanel1600.Controls.Add(Me.Panel2599)
        Me.GridPanel1600.Controls.Add(Me.Panel2600)
        Me.GridPanel1600.Controls.Add(Me.Panel2601)
        Me.GridPanel1600.Controls.Add(Me.Panel2602)
        Me.GridPanel1600.Controls.Add(Me.Panel2603)
        Me.GridPanel1600.Controls.Add(Me.Panel2604)
        Me.GridPanel1600.Controls.Add(Me.Panel2605)
        Me.GridPanel1600.Controls.Add(Me.Panel2606)
        Me.GridPanel1600.Controls.Add(Me.Panel2607)
        Me.GridPanel1600.Controls.Add(Me.Panel2608)
        Me.GridPanel1600.Controls.Add(Me.Panel2609)
        Me.GridPanel1600.Controls.Add(Me.Panel2610)
        Me.GridPanel1600.Controls.Add(Me.Panel2611)
        Me.GridPanel1600.Controls.Add(Me.Panel2612)
        Me.GridPanel1600.Controls.Add(Me.Panel2613)
        Me.GridPanel1600.Controls.Add(Me.Panel2614)
        Me.GridPanel1600.Controls.Add(Me.Panel2615)
        Me.GridPanel1600.Controls.Add(Me.Panel2616)
        Me.GridPanel1600.Controls.Add(Me.Panel2617)
        Me.GridPanel1600.Controls.Add(Me.Panel2618)
        Me.GridPanel1600.Controls.Add(Me.Panel2619)
        Me.GridPanel1600.Controls.Add(Me.Panel2620)
        Me.GridPanel1600.Controls.Add(Me.Panel2621)
        Me.GridPanel1600.Controls.Add(Me.Panel2622)
        Me.GridPanel1600.Controls.Add(Me.Panel2623)
        Me.GridPanel1600.Controls.Add(Me.Panel2624)
        Me.GridPanel1600.Controls.Add(Me.Panel2625)
        Me.GridPanel1600.Controls.Add(Me.Panel2626)
        Me.GridPanel1600.Controls.Add(Me.Panel2627)
        Me.GridPanel1600.Controls.Add(Me.Panel2628)
        Me.GridPanel1600.Controls.Add(Me.Panel2629)
        Me.GridPanel1600.Controls.Add(Me.Panel2630)
        Me.GridPanel1600.Controls.Add(Me.Panel2631)
        Me.GridPanel1600.Controls.Add(Me.Panel2632)
        Me.GridPanel1600.Controls.Add(Me.Panel2633)
        Me.GridPanel1600.Controls.Add(Me.Panel2634)
        Me.GridPanel1600.Controls.Add(Me.Panel2635)
        Me.GridPanel1600.Controls.Add(Me.Panel2636)
        Me.GridPanel1600.Controls.Add(Me.Panel2637)
        Me.GridPanel1600.Controls.Add(Me.Panel2638)
        Me.GridPanel1600.Controls.Add(Me.Panel2639)
        Me.GridPanel1600.Controls.Add(Me.Panel2640)
        Me.GridPanel1600.Controls.Add(Me.Panel2641)
        Me.GridPanel1600.Controls.Add(Me.Panel2642)
        Me.GridPanel1600.Controls.Add(Me.Panel2643)
        Me.GridPanel1600.Controls.Add(Me.Panel2644)
        Me.GridPanel1600.Controls.Add(Me.Panel2645)
        Me.GridPanel1600.Controls.Add(Me.Panel2646)
        Me.GridPanel1600.Controls.Add(Me.Panel2647)
        Me.GridPanel1600.Controls.Add(Me.Panel2648)
        Me.GridPanel1600.Controls.Add(Me.Panel2649)
        Me.GridPanel1600.Controls.Add(Me.Panel2650)
        Me.GridPanel1600.Controls.Add(Me.Panel2651)
        Me.GridPanel1600.Controls.Add(Me.Panel2652)
        Me.GridPanel1600.Controls.Add(Me.Panel2653)
        Me.GridPanel1600.Controls.Add(Me.Panel2654)
        Me.GridPanel1600.Controls.Add(Me.Panel2655)
        Me.GridPanel1600.Controls.Add(Me.Panel2656)
        Me.GridPanel1600.Controls.Add(Me.Panel2657)
        Me.GridPanel1600.Controls.Add(Me.Panel2658)
        Me.GridPanel1600.Controls.Add(Me.Panel2659)
        Me.GridPanel1600.Controls.Add(Me.Panel2660)
        Me.GridPanel1600.Controls.Add(Me.Panel2661)
        Me.GridPanel1600.Controls.Add(Me.Panel2662)
        Me.GridPanel1600.Controls.Add(Me.Panel2663)
        Me.GridPanel1600.Controls.Add(Me.Panel2664)
        Me.GridPanel1600.Controls.Add(Me.Panel2665)
        Me.GridPanel1600.Controls.Add(Me.Panel2666)
        Me.GridPanel1600.Controls.Add(Me.Panel2667)
        Me.GridPanel1600.Controls.Add(Me.Panel2668)
        Me.GridPanel1600.Controls.Add(Me.Panel2669)
        Me.GridPanel1600.Controls.Add(Me.Panel2670)
        Me.GridPanel1600.Controls.Add(Me.Panel2671)
        Me.GridPanel1600.Controls.Add(Me.Panel2672)
        Me.GridPanel1600.Controls.Add(Me.Panel2673)
        Me.GridPanel1600.Controls.Add(Me.Panel2674)
        Me.GridPanel1600.Controls.Add(Me.Panel2675)
        Me.GridPanel1600.Controls.Add(Me.Panel2676)
        Me.GridPanel1600.Controls.Add(Me.Panel2677)
        Me.GridPanel1600.Controls.Add(Me.Panel2678)
        Me.GridPanel1600.Controls.Add(Me.Panel2679)
        Me.GridPanel1600.Controls.Add(Me.Panel2680)
        Me.GridPanel1600.Controls.Add(Me.Panel2681)
        Me.GridPanel1600.Controls.Add(Me.Panel2682)
        Me.GridPanel1600.Controls.Add(Me.Panel2683)
        Me.GridPanel1600.Controls.Add(Me.Panel2684)
        Me.GridPanel1600.Controls.Add(Me.Panel2685)
        Me.GridPanel1600.Controls.Add(Me.Panel2686)
        Me.GridPanel1600.Controls.Add(Me.Panel2687)
        Me.GridPanel1600.Controls.Add(Me.Panel2688)
        Me.GridPanel1600.Controls.Add(Me.Panel2689)
        Me.GridPanel1600.Controls.Add(Me.Panel2690)
        Me.GridPanel1600.Controls.Add(Me.Panel2691)
        Me.GridPanel1600.Controls.Add(Me.Panel2692)
        Me.GridPanel1600.Controls.Add(Me.Panel2693)
        Me.GridPanel1600.Controls.Add(Me.Panel2694)
        Me.GridPanel1600.Controls.Add(Me.Panel2695)
        Me.GridPanel1600.Controls.Add(Me.Panel2696)
        Me.GridPanel1600.Controls.Add(Me.Panel2697)
        Me.GridPanel1600.Controls.Add(Me.Panel2698)
        Me.GridPanel1600.Controls.Add(Me.Panel2699)
        Me.GridPanel1600.Controls.Add(Me.Panel2700)
        Me.GridPanel1600.Controls.Add(Me.Panel2701)
        Me.GridPanel1600.Controls.Add(Me.Panel2702)
        Me.GridPanel1600.Controls.Add(Me.Panel2703)
        Me.GridPanel1600.Controls.Add(Me.Panel2704)
        Me.GridPanel1600.Controls.Add(Me.Panel2705)
        Me.GridPanel1600.Controls.Add(Me.Panel2706)
        Me.GridPanel1600.Controls.Add(Me.Panel2707)
        Me.GridPanel1600.Controls.Add(Me.Panel2708)
        Me.GridPanel1600.Controls.Add(Me.Panel2709)
        Me.GridPanel1600.Controls.Add(Me.Panel2710)
        Me.GridPanel1600.Controls.Add(Me.Panel2711)
        Me.GridPanel1600.Controls.Add(Me.Panel2712)
        Me.GridPanel1600.Controls.Add(Me.Panel2713)
        Me.GridPanel1600.Controls.Add(Me.Panel2714)
        Me.GridPanel1600.Controls.Add(Me.Panel2715)
        Me.GridPanel1600.Controls.Add(Me.Panel2716)
        Me.GridPanel1600.Controls.Add(Me.Panel2717)
        Me.GridPanel1600.Controls.Add(Me.Panel2718)
        Me.GridPanel1600.Controls.Add(Me.Panel2719)
        Me.GridPanel1600.Controls.Add(Me.Panel2720)
        Me.GridPanel1600.Controls.Add(Me.Panel2721)
        Me.GridPanel1600.Controls.Add(Me.Panel2722)
        Me.GridPanel1600.Controls.Add(Me.Panel2723)
        Me.GridPanel1600.Controls.Add(Me.Panel2724)
        Me.GridPanel1600.Controls.Add(Me.Panel2725)
        Me.GridPanel1600.Controls.Add(Me.Panel2726)
        Me.GridPanel1600.Controls.Add(Me.Panel2727)
        Me.GridPanel1600.Controls.Add(Me.Panel2728)
        Me.GridPanel1600.Controls.Add(Me.Panel2729)
        Me.GridPanel1600.Controls.Add(Me.Panel2730)
        Me.GridPanel1600.Controls.Add(Me.Panel2731)
        Me.GridPanel1600.Controls.Add(Me.Panel2732)
        Me.GridPanel1600.Controls.Add(Me.Panel2733)
        Me.GridPanel1600.Controls.Add(Me.Panel2734)
        Me.GridPanel1600.Controls.Add(Me.Panel2735)
        Me.GridPanel1600.Controls.Add(Me.Panel2736)
        Me.GridPanel1600.Controls.Add(Me.Panel2737)
        Me.GridPanel1600.Controls.Add(Me.Panel2738)
        Me.GridPanel1600.Controls.Add(Me.Panel2739)
        Me.GridPanel1600.Controls.Add(Me.Panel2740)
        Me.GridPanel1600.Controls.Add(Me.Panel2741)
        Me.GridPanel1600.Controls.Add(Me.Panel2742)
        Me.GridPanel1600.Controls.Add(Me.Panel2743)
        Me.GridPanel1600.Controls.Add(Me.Panel2744)
        Me.GridPanel1600.Controls.Add(Me.Panel2745)
        Me.GridPanel1600.Controls.Add(Me.Panel2746)
        Me.GridPanel1600.Controls.Add(Me.Panel2747)
        Me.GridPanel1600.Controls.Add(Me.Panel2748)
        Me.GridPanel1600.Controls.Add(Me.Panel2749)
        Me.GridPanel1600.Controls.Add(Me.Panel2750)
        Me.GridPanel1600.Controls.Add(Me.Panel2751)
        Me.GridPanel1600.Controls.Add(Me.Panel2752)
        Me.GridPanel1600.Controls.Add(Me.Panel2753)
        Me.GridPanel1600.Controls.Add(Me.Panel2754)
        Me.GridPanel1600.Controls.Add(Me.Panel2755)
        Me.GridPanel1600.Controls.Add(Me.Panel2756)
        Me.GridPanel1600.Controls.Add(Me.Panel2757)
        Me.GridPanel1600.Controls.Add(Me.Panel2758)
        Me.GridPanel1600.Controls.Add(Me.Panel2759)
        Me.GridPanel1600.Controls.Add(Me.Panel2760)
        Me.GridPanel1600.Controls.Add(Me.Panel2761)
        Me.GridPanel1600.Controls.Add(Me.Panel2762)
        Me.GridPanel1600.Controls.Add(Me.Panel2763)
        Me.GridPanel1600.Controls.Add(Me.Panel2764)
        Me.GridPanel1600.Controls.Add(Me.Panel2765)
        Me.GridPanel1600.Controls.Add(Me.Panel2766)
        Me.GridPanel1600.Controls.Add(Me.Panel2767)
        Me.GridPanel1600.Controls.Add(Me.Panel2768)
        Me.GridPanel1600.Controls.Add(Me.Panel2769)
        Me.GridPanel1600.Controls.Add(Me.Panel2770)
        Me.GridPanel1600.Controls.Add(Me.Panel2771)
        Me.GridPanel1600.Controls.Add(Me.Panel2772)
        Me.GridPanel1600.Controls.Add(Me.Panel2773)
        Me.GridPanel1600.Controls.Add(Me.Panel2774)
        Me.GridPanel1600.Controls.Add(Me.Panel2775)
        Me.GridPanel1600.Controls.Add(Me.Panel2776)
        Me.GridPanel1600.Controls.Add(Me.Panel2777)
        Me.GridPanel1600.Controls.Add(Me.Panel2778)
        Me.GridPanel1600.Controls.Add(Me.Panel2779)
        Me.GridPanel1600.Controls.Add(Me.Panel2780)
        Me.GridPanel1600.Controls.Add(Me.Panel2781)
        Me.GridPanel1600.Controls.Add(Me.Panel2782)
        Me.GridPanel1600.Controls.Add(Me.Panel2783)
        Me.GridPanel1600.Controls.Add(Me.Panel2784)
        Me.GridPanel1600.Controls.Add(Me.Panel2785)
        Me.GridPanel1600.Controls.Add(Me.Panel2786)
        Me.GridPanel1600.Controls.Add(Me.Panel2787)
        Me.GridPanel1600.Controls.Add(Me.Panel2788)
        Me.GridPanel1600.Controls.Add(Me.Panel2789)
        Me.GridPanel1600.Controls.Add(Me.Panel2790)
        Me.GridPanel1600.Controls.Add(Me.Panel2791)
        Me.GridPanel1600.Controls.Add(Me.Panel2792)
        Me.GridPanel1600.Controls.Add(Me.Panel2793)
        Me.GridPanel1600.Controls.Add(Me.Panel2794)
        Me.GridPanel1600.Controls.Add(Me.Panel2795)
        Me.GridPanel1600.Controls.Add(Me.Panel2796)
        Me.GridPanel1600.Controls.Add(Me.Panel2797)
        Me.GridPanel1600.Controls.Add(Me.Panel2798)
        Me.GridPanel1600.Controls.Add(Me.Panel2799)
        Me.GridPanel1600.Controls.Add(Me.Panel2800)
        Me.GridPanel1600.Controls.Add(Me.Panel2801)
        Me.GridPanel1600.Controls.Add(Me.Panel2802)
        Me.GridPanel1600.Controls.Add(Me.Panel2803)
        Me.GridPanel1600.Controls.Add(Me.Panel2804)
        Me.GridPanel1600.Controls.Add(Me.Panel2805)
        Me.GridPanel1600.Controls.Add(Me.Panel2806)
        Me.GridPanel1600.Controls.Add(Me.Panel2807)
        Me.GridPanel1600.Controls.Add(Me.Panel2808)
        Me.GridPanel1600.Controls.Add(Me.Panel2809)
        Me.GridPanel1600.Controls.Add(Me.Panel2810)
        Me.GridPanel1600.Controls.Add(Me.Panel2811)
        Me.GridPanel1600.Controls.Add(Me.Panel2812)
        Me.GridPanel1600.Controls.Add(Me.Panel2813)
        Me.GridPanel1600.Controls.Add(Me.Panel2814)
        Me.GridPanel1600.Controls.Add(Me.Panel2815)
        Me.GridPanel1600.Controls.Add(Me.Panel2816)
        Me.GridPanel1600.Controls.Add(Me.Panel2817)
        Me.GridPanel1600.Controls.Add(Me.Panel2818)
        Me.GridPanel1600.Controls.Add(Me.Panel2819)
        Me.GridPanel1600.Controls.Add(Me.Panel2820)
        Me.GridPanel1600.Controls.Add(Me.Panel2821)
        Me.GridPanel1600.Controls.Add(Me.Panel2822)
        Me.GridPanel1600.Controls.Add(Me.Panel2823)
        Me.GridPanel1600.Controls.Add(Me.Panel2824)
        Me.GridPanel1600.Controls.Add(Me.Panel2825)
        Me.GridPanel1600.Controls.Add(Me.Panel2826)
        Me.GridPanel1600.Controls.Add(Me.Panel2827)
        Me.GridPanel1600.Controls.Add(Me.Panel2828)
        Me.GridPanel1600.Controls.Add(Me.Panel2829)
        Me.GridPanel1600.Controls.Add(Me.Panel2830)
        Me.GridPanel1600.Controls.Add(Me.Panel2831)
        Me.GridPanel1600.Controls.Add(Me.Panel2832)
        Me.GridPanel1600.Controls.Add(Me.Panel2833)
        Me.GridPanel1600.Controls.Add(Me.Panel2834)
        Me.GridPanel1600.Controls.Add(Me.Panel2835)
        Me.GridPanel1600.Controls.Add(Me.Panel2836)
        Me.GridPanel1600.Controls.Add(Me.Panel2837)
        Me.GridPanel1600.Controls.Add(Me.Panel2838)
        Me.GridPanel1600.Controls.Add(Me.Panel2839)
        Me.GridPanel1600.Controls.Add(Me.Panel2840)
        Me.GridPanel1600.Controls.Add(Me.Panel2841)
        Me.GridPanel1600.Controls.Add(Me.Panel2842)
        Me.GridPanel1600.Controls.Add(Me.Panel2843)
        Me.GridPanel1600.Controls.Add(Me.Panel2844)
        Me.GridPanel1600.Controls.Add(Me.Panel2845)
        Me.GridPanel1600.Controls.Add(Me.Panel2846)
        Me.GridPanel1600.Controls.Add(Me.Panel2847)
        Me.GridPanel1600.Controls.Add(Me.Panel2848)
        Me.GridPanel1600.Controls.Add(Me.Panel2849)
        Me.GridPanel1600.Controls.Add(Me.Panel2850)
        Me.GridPanel1600.Controls.Add(Me.Panel2851)
        Me.GridPanel1600.Controls.Add(Me.Panel2852)
        Me.GridPanel1600.Controls.Add(Me.Panel2853)
        Me.GridPanel1600.Controls.Add(Me.Panel2854)
        Me.GridPanel1600.Controls.Add(Me.Panel2855)
        Me.GridPanel1600.Controls.Add(Me.Panel2856)
        Me.GridPanel1600.Controls.Add(Me.Panel2857)
        Me.GridPanel1600.Controls.Add(Me.Panel2858)
        Me.GridPanel1600.Controls.Add(Me.Panel2859)
        Me.GridPanel1600.Controls.Add(Me.Panel2860)
        Me.GridPanel1600.Controls.Add(Me.Panel2861)
        Me.GridPanel1600.Controls.Add(Me.Panel2862)
        Me.GridPanel1600.Controls.Add(Me.Panel2863)
        Me.GridPanel1600.Controls.Add(Me.Panel2864)
        Me.GridPanel1600.Controls.Add(Me.Panel2865)
        Me.GridPanel1600.Controls.Add(Me.Panel2866)
        Me.GridPanel1600.Controls.Add(Me.Panel2867)
        Me.GridPanel1600.Controls.Add(Me.Panel2868)
        Me.GridPanel1600.Controls.Add(Me.Panel2869)
        Me.GridPanel1600.Controls.Add(Me.Panel2870)
        Me.GridPanel1600.Controls.Add(Me.Panel2871)
        Me.GridPanel1600.Controls.Add(Me.Panel2872)
        Me.GridPanel1600.Controls.Add(Me.Panel2873)
        Me.GridPanel1600.Controls.Add(Me.Panel2874)
        Me.GridPanel1600.Controls.Add(Me.Panel2875)
        Me.GridPanel1600.Controls.Add(Me.Panel2876)
        Me.GridPanel1600.Controls.Add(Me.Panel2877)
        Me.GridPanel1600.Controls.Add(Me.Panel2878)
        Me.GridPanel1600.Controls.Add(Me.Panel2879)
        Me.GridPanel1600.Controls.Add(Me.Panel2880)
        Me.GridPanel1600.Controls.Add(Me.Panel2881)
        Me.GridPanel1600.Controls.Add(Me.Panel2882)
        Me.GridPanel1600.Controls.Add(Me.Panel2883)
        Me.GridPanel1600.Controls.Add(Me.Panel2884)
        Me.GridPanel1600.Controls.Add(Me.Panel2885)
        Me.GridPanel1600.Controls.Add(Me.Panel2886)
        Me.GridPanel1600.Controls.Add(Me.Panel2887)
        Me.GridPanel1600.Controls.Add(Me.Panel2888)
        Me.GridPanel1600.Controls.Add(Me.Panel2889)
        Me.GridPanel1600.Controls.Add(Me.Panel2890)
        Me.GridPanel1600.Controls.Add(Me.Panel2891)
        Me.GridPanel1600.Controls.Add(Me.Panel2892)
        Me.GridPanel1600.Controls.Add(Me.Panel2893)
        Me.GridPanel1600.Controls.Add(Me.Panel2894)
        Me.GridPanel1600.Controls.Add(Me.Panel2895)
        Me.GridPanel1600.Controls.Add(Me.Panel2896)
        Me.GridPanel1600.Controls.Add(Me.Panel2897)
        Me.GridPanel1600.Controls.Add(Me.Panel2898)
        Me.GridPanel1600.Controls.Add(Me.Panel2899)
        Me.GridPanel1600.Controls.Add(Me.Panel2900)
        Me.GridPanel1600.Location = New System.Drawing.Point(-118, -118)
        Me.GridPanel1600.Name = "GridPanel1600"
        Me.GridPanel1600.Size = New System.Drawing.Size(561, 561)
        Me.GridPanel1600.TabIndex = 2667
        Me.GridPanel1600.Visible = False
        '
        'Panel2341
        '
        Me.Panel2341.BackColor = System.Drawing.Color.White
        Me.Panel2341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2341.Location = New System.Drawing.Point(546, 182)
        Me.Panel2341.Name = "Panel2341"
        Me.Panel2341.Size = New System.Drawing.Size(15, 15)
        Me.Panel2341.TabIndex = 1846
        '
        'Panel1561
        '
        Me.Panel1561.BackColor = System.Drawing.Color.White
        Me.Panel1561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1561.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1561.Location = New System.Drawing.Point(546, 546)
        Me.Panel1561.Name = "Panel1561"
        Me.Panel1561.Size = New System.Drawing.Size(15, 15)
        Me.Panel1561.TabIndex = 1845
        '
        'Panel1562
        '
        Me.Panel1562.BackColor = System.Drawing.Color.White
        Me.Panel1562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1562.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1562.Location = New System.Drawing.Point(532, 546)
        Me.Panel1562.Name = "Panel1562"
        Me.Panel1562.Size = New System.Drawing.Size(15, 15)
        Me.Panel1562.TabIndex = 1844
        '
        'Panel1563
        '
        Me.Panel1563.BackColor = System.Drawing.Color.White
        Me.Panel1563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1563.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1563.Location = New System.Drawing.Point(518, 546)
        Me.Panel1563.Name = "Panel1563"
        Me.Panel1563.Size = New System.Drawing.Size(15, 15)
        Me.Panel1563.TabIndex = 1843
        '
        'Panel1564
        '
        Me.Panel1564.BackColor = System.Drawing.Color.White
        Me.Panel1564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1564.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1564.Location = New System.Drawing.Point(504, 546)
        Me.Panel1564.Name = "Panel1564"
        Me.Panel1564.Size = New System.Drawing.Size(15, 15)
        Me.Panel1564.TabIndex = 1842
        '
        'Panel1565
        '
        Me.Panel1565.BackColor = System.Drawing.Color.White
        Me.Panel1565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1565.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1565.Location = New System.Drawing.Point(490, 546)
        Me.Panel1565.Name = "Panel1565"
        Me.Panel1565.Size = New System.Drawing.Size(15, 15)
        Me.Panel1565.TabIndex = 1841
        '
        'Panel1566
        '
        Me.Panel1566.BackColor = System.Drawing.Color.White
        Me.Panel1566.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1566.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1566.Location = New System.Drawing.Point(476, 546)
        Me.Panel1566.Name = "Panel1566"
        Me.Panel1566.Size = New System.Drawing.Size(15, 15)
        Me.Panel1566.TabIndex = 1840
        '
        'Panel1567
        '
        Me.Panel1567.BackColor = System.Drawing.Color.White
        Me.Panel1567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1567.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1567.Location = New System.Drawing.Point(462, 546)
        Me.Panel1567.Name = "Panel1567"
        Me.Panel1567.Size = New System.Drawing.Size(15, 15)
        Me.Panel1567.TabIndex = 1839
        '
        'Panel1568
        '
        Me.Panel1568.BackColor = System.Drawing.Color.White
        Me.Panel1568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1568.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1568.Location = New System.Drawing.Point(448, 546)
        Me.Panel1568.Name = "Panel1568"
        Me.Panel1568.Size = New System.Drawing.Size(15, 15)
        Me.Panel1568.TabIndex = 1838
        '
        'Panel1569
        '
        Me.Panel1569.BackColor = System.Drawing.Color.White
        Me.Panel1569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1569.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1569.Location = New System.Drawing.Point(434, 546)
        Me.Panel1569.Name = "Panel1569"
        Me.Panel1569.Size = New System.Drawing.Size(15, 15)
        Me.Panel1569.TabIndex = 1837
        '
        'Panel1570
        '
        Me.Panel1570.BackColor = System.Drawing.Color.White
        Me.Panel1570.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1570.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1570.Location = New System.Drawing.Point(420, 546)
        Me.Panel1570.Name = "Panel1570"
        Me.Panel1570.Size = New System.Drawing.Size(15, 15)
        Me.Panel1570.TabIndex = 1836
        '
        'Panel1571
        '
        Me.Panel1571.BackColor = System.Drawing.Color.White
        Me.Panel1571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1571.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1571.Location = New System.Drawing.Point(406, 546)
        Me.Panel1571.Name = "Panel1571"
        Me.Panel1571.Size = New System.Drawing.Size(15, 15)
        Me.Panel1571.TabIndex = 1835
        '
        'Panel1572
        '
        Me.Panel1572.BackColor = System.Drawing.Color.White
        Me.Panel1572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1572.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1572.Location = New System.Drawing.Point(392, 546)
        Me.Panel1572.Name = "Panel1572"
        Me.Panel1572.Size = New System.Drawing.Size(15, 15)
        Me.Panel1572.TabIndex = 1834
        '
        'Panel1573
        '
        Me.Panel1573.BackColor = System.Drawing.Color.White
        Me.Panel1573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1573.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1573.Location = New System.Drawing.Point(378, 546)
        Me.Panel1573.Name = "Panel1573"
        Me.Panel1573.Size = New System.Drawing.Size(15, 15)
        Me.Panel1573.TabIndex = 1833
        '
        'Panel1574
        '
        Me.Panel1574.BackColor = System.Drawing.Color.White
        Me.Panel1574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1574.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1574.Location = New System.Drawing.Point(364, 546)
        Me.Panel1574.Name = "Panel1574"
        Me.Panel1574.Size = New System.Drawing.Size(15, 15)
        Me.Panel1574.TabIndex = 1832
        '
        'Panel1575
        '
        Me.Panel1575.BackColor = System.Drawing.Color.White
        Me.Panel1575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1575.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1575.Location = New System.Drawing.Point(350, 546)
        Me.Panel1575.Name = "Panel1575"
        Me.Panel1575.Size = New System.Drawing.Size(15, 15)
        Me.Panel1575.TabIndex = 1831
        '
        'Panel1576
        '
        Me.Panel1576.BackColor = System.Drawing.Color.White
        Me.Panel1576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1576.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1576.Location = New System.Drawing.Point(336, 546)
        Me.Panel1576.Name = "Panel1576"
        Me.Panel1576.Size = New System.Drawing.Size(15, 15)
        Me.Panel1576.TabIndex = 1830
        '
        'Panel1577
        '
        Me.Panel1577.BackColor = System.Drawing.Color.White
        Me.Panel1577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1577.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1577.Location = New System.Drawing.Point(322, 546)
        Me.Panel1577.Name = "Panel1577"
        Me.Panel1577.Size = New System.Drawing.Size(15, 15)
        Me.Panel1577.TabIndex = 1829
        '
        'Panel1578
        '
        Me.Panel1578.BackColor = System.Drawing.Color.White
        Me.Panel1578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1578.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1578.Location = New System.Drawing.Point(308, 546)
        Me.Panel1578.Name = "Panel1578"
        Me.Panel1578.Size = New System.Drawing.Size(15, 15)
        Me.Panel1578.TabIndex = 1828
        '
        'Panel1579
        '
        Me.Panel1579.BackColor = System.Drawing.Color.White
        Me.Panel1579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1579.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1579.Location = New System.Drawing.Point(294, 546)
        Me.Panel1579.Name = "Panel1579"
        Me.Panel1579.Size = New System.Drawing.Size(15, 15)
        Me.Panel1579.TabIndex = 1827
        '
        'Panel1580
        '
        Me.Panel1580.BackColor = System.Drawing.Color.White
        Me.Panel1580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1580.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1580.Location = New System.Drawing.Point(280, 546)
        Me.Panel1580.Name = "Panel1580"
        Me.Panel1580.Size = New System.Drawing.Size(15, 15)
        Me.Panel1580.TabIndex = 1826
        '
        'Panel1581
        '
        Me.Panel1581.BackColor = System.Drawing.Color.White
        Me.Panel1581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1581.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1581.Location = New System.Drawing.Point(266, 546)
        Me.Panel1581.Name = "Panel1581"
        Me.Panel1581.Size = New System.Drawing.Size(15, 15)
        Me.Panel1581.TabIndex = 1825
        '
        'Panel1582
        '
        Me.Panel1582.BackColor = System.Drawing.Color.White
        Me.Panel1582.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1582.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1582.Location = New System.Drawing.Point(252, 546)
        Me.Panel1582.Name = "Panel1582"
        Me.Panel1582.Size = New System.Drawing.Size(15, 15)
        Me.Panel1582.TabIndex = 1824
        '
        'Panel1583
        '
        Me.Panel1583.BackColor = System.Drawing.Color.White
        Me.Panel1583.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1583.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1583.Location = New System.Drawing.Point(238, 546)
        Me.Panel1583.Name = "Panel1583"
        Me.Panel1583.Size = New System.Drawing.Size(15, 15)
        Me.Panel1583.TabIndex = 1823
        '
        'Panel1584
        '
        Me.Panel1584.BackColor = System.Drawing.Color.White
        Me.Panel1584.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1584.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1584.Location = New System.Drawing.Point(224, 546)
        Me.Panel1584.Name = "Panel1584"
        Me.Panel1584.Size = New System.Drawing.Size(15, 15)
        Me.Panel1584.TabIndex = 1822
        '
        'Panel1585
        '
        Me.Panel1585.BackColor = System.Drawing.Color.White
        Me.Panel1585.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1585.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1585.Location = New System.Drawing.Point(210, 546)
        Me.Panel1585.Name = "Panel1585"
        Me.Panel1585.Size = New System.Drawing.Size(15, 15)
        Me.Panel1585.TabIndex = 1821
        '
        'Panel1586
        '
        Me.Panel1586.BackColor = System.Drawing.Color.White
        Me.Panel1586.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1586.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1586.Location = New System.Drawing.Point(196, 546)
        Me.Panel1586.Name = "Panel1586"
        Me.Panel1586.Size = New System.Drawing.Size(15, 15)
        Me.Panel1586.TabIndex = 1820
        '
        'Panel1587
        '
        Me.Panel1587.BackColor = System.Drawing.Color.White
        Me.Panel1587.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1587.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1587.Location = New System.Drawing.Point(182, 546)
        Me.Panel1587.Name = "Panel1587"
        Me.Panel1587.Size = New System.Drawing.Size(15, 15)
        Me.Panel1587.TabIndex = 1819
        '
        'Panel1588
        '
        Me.Panel1588.BackColor = System.Drawing.Color.White
        Me.Panel1588.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1588.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1588.Location = New System.Drawing.Point(168, 546)
        Me.Panel1588.Name = "Panel1588"
        Me.Panel1588.Size = New System.Drawing.Size(15, 15)
        Me.Panel1588.TabIndex = 1818
        '
        'Panel1589
        '
        Me.Panel1589.BackColor = System.Drawing.Color.White
        Me.Panel1589.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1589.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1589.Location = New System.Drawing.Point(154, 546)
        Me.Panel1589.Name = "Panel1589"
        Me.Panel1589.Size = New System.Drawing.Size(15, 15)
        Me.Panel1589.TabIndex = 1817
        '
        'Panel1590
        '
        Me.Panel1590.BackColor = System.Drawing.Color.White
        Me.Panel1590.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1590.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1590.Location = New System.Drawing.Point(140, 546)
        Me.Panel1590.Name = "Panel1590"
        Me.Panel1590.Size = New System.Drawing.Size(15, 15)
        Me.Panel1590.TabIndex = 1816
        '
        'Panel1591
        '
        Me.Panel1591.BackColor = System.Drawing.Color.White
        Me.Panel1591.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1591.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1591.Location = New System.Drawing.Point(126, 546)
        Me.Panel1591.Name = "Panel1591"
        Me.Panel1591.Size = New System.Drawing.Size(15, 15)
        Me.Panel1591.TabIndex = 1815
        '
        'Panel1592
        '
        Me.Panel1592.BackColor = System.Drawing.Color.White
        Me.Panel1592.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1592.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1592.Location = New System.Drawing.Point(112, 546)
        Me.Panel1592.Name = "Panel1592"
        Me.Panel1592.Size = New System.Drawing.Size(15, 15)
        Me.Panel1592.TabIndex = 1814
        '
        'Panel1593
        '
        Me.Panel1593.BackColor = System.Drawing.Color.White
        Me.Panel1593.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1593.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1593.Location = New System.Drawing.Point(98, 546)
        Me.Panel1593.Name = "Panel1593"
        Me.Panel1593.Size = New System.Drawing.Size(15, 15)
        Me.Panel1593.TabIndex = 1813
        '
        'Panel1594
        '
        Me.Panel1594.BackColor = System.Drawing.Color.White
        Me.Panel1594.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1594.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1594.Location = New System.Drawing.Point(84, 546)
        Me.Panel1594.Name = "Panel1594"
        Me.Panel1594.Size = New System.Drawing.Size(15, 15)
        Me.Panel1594.TabIndex = 1812
        '
        'Panel1595
        '
        Me.Panel1595.BackColor = System.Drawing.Color.White
        Me.Panel1595.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1595.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1595.Location = New System.Drawing.Point(70, 546)
        Me.Panel1595.Name = "Panel1595"
        Me.Panel1595.Size = New System.Drawing.Size(15, 15)
        Me.Panel1595.TabIndex = 1811
        '
        'Panel1596
        '
        Me.Panel1596.BackColor = System.Drawing.Color.White
        Me.Panel1596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1596.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1596.Location = New System.Drawing.Point(56, 546)
        Me.Panel1596.Name = "Panel1596"
        Me.Panel1596.Size = New System.Drawing.Size(15, 15)
        Me.Panel1596.TabIndex = 1810
        '
        'Panel1597
        '
        Me.Panel1597.BackColor = System.Drawing.Color.White
        Me.Panel1597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1597.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1597.Location = New System.Drawing.Point(42, 546)
        Me.Panel1597.Name = "Panel1597"
        Me.Panel1597.Size = New System.Drawing.Size(15, 15)
        Me.Panel1597.TabIndex = 1809
        '
        'Panel1598
        '
        Me.Panel1598.BackColor = System.Drawing.Color.White
        Me.Panel1598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1598.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1598.Location = New System.Drawing.Point(28, 546)
        Me.Panel1598.Name = "Panel1598"
        Me.Panel1598.Size = New System.Drawing.Size(15, 15)
        Me.Panel1598.TabIndex = 1808
        '
        'Panel1599
        '
        Me.Panel1599.BackColor = System.Drawing.Color.White
        Me.Panel1599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1599.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1599.Location = New System.Drawing.Point(14, 546)
        Me.Panel1599.Name = "Panel1599"
        Me.Panel1599.Size = New System.Drawing.Size(15, 15)
        Me.Panel1599.TabIndex = 1807
        '
        'Panel1600
        '
        Me.Panel1600.BackColor = System.Drawing.Color.White
        Me.Panel1600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1600.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1600.Location = New System.Drawing.Point(0, 546)
        Me.Panel1600.Name = "Panel1600"
        Me.Panel1600.Size = New System.Drawing.Size(15, 15)
        Me.Panel1600.TabIndex = 1806
        '
        'Panel1521
        '
        Me.Panel1521.BackColor = System.Drawing.Color.White
        Me.Panel1521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1521.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1521.Location = New System.Drawing.Point(546, 532)
        Me.Panel1521.Name = "Panel1521"
        Me.Panel1521.Size = New System.Drawing.Size(15, 15)
        Me.Panel1521.TabIndex = 1805
        '
        'Panel1522
        '
        Me.Panel1522.BackColor = System.Drawing.Color.White
        Me.Panel1522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1522.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1522.Location = New System.Drawing.Point(532, 532)
        Me.Panel1522.Name = "Panel1522"
        Me.Panel1522.Size = New System.Drawing.Size(15, 15)
        Me.Panel1522.TabIndex = 1804
        '
        'Panel1523
        '
        Me.Panel1523.BackColor = System.Drawing.Color.White
        Me.Panel1523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1523.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1523.Location = New System.Drawing.Point(518, 532)
        Me.Panel1523.Name = "Panel1523"
        Me.Panel1523.Size = New System.Drawing.Size(15, 15)
        Me.Panel1523.TabIndex = 1803
        '
        'Panel1524
        '
        Me.Panel1524.BackColor = System.Drawing.Color.White
        Me.Panel1524.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1524.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1524.Location = New System.Drawing.Point(504, 532)
        Me.Panel1524.Name = "Panel1524"
    End Sub
#End Region

End Class
