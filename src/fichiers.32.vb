' Writes a swept surface as an X3D IndexedFaceSet to the open file number F, using a closed
' section whose points lie between the radii rtete and rpied. The routine first prints a fixed
' face-index table. It then works out the section's corner and fillet points in the axial plane
' from shared module values, and prints ten strips of 120 points each. Each strip takes two
' neighbouring section points and sweeps them through one full turn along a helix of pitch
' pasHelice, and the quads in the index table join consecutive pairs within a strip. Indices count
' points in the order they are printed, so the print order must match the table exactly.
Partial Module fichiers

    ''' <summary>
    ''' Takes no parameters and returns nothing. It reads all its inputs from module-level variables
    ''' and writes to file number F, which must already be open for output. It emits only the
    ''' IndexedFaceSet element and its Coordinate child, so any surrounding scene markup has to be
    ''' written around this call.
    ''' </summary>
    Public Sub XHTML_calculs_points_vsf()

        ' A runtime error, such as F not being open, is skipped and execution moves on to the next
        ' statement. A failure therefore leaves a partial or malformed element in the file instead
        ' of raising an exception.
        On Error Resume Next

        ' Each row is one quad k, k+1, k+3, k+2 ended by -1. Here k and k+1 are the pair printed
        ' in one loop pass, and k+2, k+3 are the pair from the next pass. Rows step by 2 and stop
        ' at 117+120n, then resume at 121+120n. That gives ten blocks of 59 quads, one block per
        ' 60-pair strip, and no quad bridges two strips. For example, 1 2 4 3 joins the pairs at
        ' angles 0 and 2π/59 of the first strip. If the loops change, this table must change with
        ' them.
        PrintLine(F, "          <IndexedFaceSet coordIndex='" & vbNewLine &
          "	1	2	4	3	-1	" & vbNewLine &
          "	3	4	6	5	-1	" & vbNewLine &
          "	5	6	8	7	-1	" & vbNewLine &
          "	7	8	10	9	-1	" & vbNewLine &
          "	9	10	12	11	-1	" & vbNewLine &
          "	11	12	14	13	-1	" & vbNewLine &
          "	13	14	16	15	-1	" & vbNewLine &
          "	15	16	18	17	-1	" & vbNewLine &
          "	17	18	20	19	-1	" & vbNewLine &
          "	19	20	22	21	-1	" & vbNewLine &
          "	21	22	24	23	-1	" & vbNewLine &
          "	23	24	26	25	-1	" & vbNewLine &
          "	25	26	28	27	-1	" & vbNewLine &
          "	27	28	30	29	-1	" & vbNewLine &
          "	29	30	32	31	-1	" & vbNewLine &
          "	31	32	34	33	-1	" & vbNewLine &
          "	33	34	36	35	-1	" & vbNewLine &
          "	35	36	38	37	-1	" & vbNewLine &
          "	37	38	40	39	-1	" & vbNewLine &
          "	39	40	42	41	-1	" & vbNewLine &
          "	41	42	44	43	-1	" & vbNewLine &
          "	43	44	46	45	-1	" & vbNewLine &
          "	45	46	48	47	-1	" & vbNewLine &
          "	47	48	50	49	-1	" & vbNewLine &
          "	49	50	52	51	-1	" & vbNewLine &
          "	51	52	54	53	-1	" & vbNewLine &
          "	53	54	56	55	-1	" & vbNewLine &
          "	55	56	58	57	-1	" & vbNewLine &
          "	57	58	60	59	-1	" & vbNewLine &
          "	59	60	62	61	-1	" & vbNewLine &
          "	61	62	64	63	-1	" & vbNewLine &
          "	63	64	66	65	-1	" & vbNewLine &
          "	65	66	68	67	-1	" & vbNewLine &
          "	67	68	70	69	-1	" & vbNewLine &
          "	69	70	72	71	-1	" & vbNewLine &
          "	71	72	74	73	-1	" & vbNewLine &
          "	73	74	76	75	-1	" & vbNewLine &
          "	75	76	78	77	-1	" & vbNewLine &
          "	77	78	80	79	-1	" & vbNewLine &
          "	79	80	82	81	-1	" & vbNewLine &
          "	81	82	84	83	-1	" & vbNewLine &
          "	83	84	86	85	-1	" & vbNewLine &
          "	85	86	88	87	-1	" & vbNewLine &
          "	87	88	90	89	-1	" & vbNewLine &
          "	89	90	92	91	-1	" & vbNewLine &
          "	91	92	94	93	-1	" & vbNewLine &
          "	93	94	96	95	-1	" & vbNewLine &
          "	95	96	98	97	-1	" & vbNewLine &
          "	97	98	100	99	-1	" & vbNewLine &
          "	99	100	102	101	-1	" & vbNewLine &
          "	101	102	104	103	-1	" & vbNewLine &
          "	103	104	106	105	-1	" & vbNewLine &
          "	105	106	108	107	-1	" & vbNewLine &
          "	107	108	110	109	-1	" & vbNewLine &
          "	109	110	112	111	-1	" & vbNewLine &
          "	111	112	114	113	-1	" & vbNewLine &
          "	113	114	116	115	-1	" & vbNewLine &
          "	115	116	118	117	-1	" & vbNewLine &
          "	117	118	120	119	-1	" & vbNewLine &
          "	121	122	124	123	-1	" & vbNewLine &
          "	123	124	126	125	-1	" & vbNewLine &
          "	125	126	128	127	-1	" & vbNewLine &
          "	127	128	130	129	-1	" & vbNewLine &
          "	129	130	132	131	-1	" & vbNewLine &
          "	131	132	134	133	-1	" & vbNewLine &
          "	133	134	136	135	-1	" & vbNewLine &
          "	135	136	138	137	-1	" & vbNewLine &
          "	137	138	140	139	-1	" & vbNewLine &
          "	139	140	142	141	-1	" & vbNewLine &
          "	141	142	144	143	-1	" & vbNewLine &
          "	143	144	146	145	-1	" & vbNewLine &
          "	145	146	148	147	-1	" & vbNewLine &
          "	147	148	150	149	-1	" & vbNewLine &
          "	149	150	152	151	-1	" & vbNewLine &
          "	151	152	154	153	-1	" & vbNewLine &
          "	153	154	156	155	-1	" & vbNewLine &
          "	155	156	158	157	-1	" & vbNewLine &
          "	157	158	160	159	-1	" & vbNewLine &
          "	159	160	162	161	-1	" & vbNewLine &
          "	161	162	164	163	-1	" & vbNewLine &
          "	163	164	166	165	-1	" & vbNewLine &
          "	165	166	168	167	-1	" & vbNewLine &
          "	167	168	170	169	-1	" & vbNewLine &
          "	169	170	172	171	-1	" & vbNewLine &
          "	171	172	174	173	-1	" & vbNewLine &
          "	173	174	176	175	-1	" & vbNewLine &
          "	175	176	178	177	-1	" & vbNewLine &
          "	177	178	180	179	-1	" & vbNewLine &
          "	179	180	182	181	-1	" & vbNewLine &
          "	181	182	184	183	-1	" & vbNewLine &
          "	183	184	186	185	-1	" & vbNewLine &
          "	185	186	188	187	-1	" & vbNewLine &
          "	187	188	190	189	-1	" & vbNewLine &
          "	189	190	192	191	-1	" & vbNewLine &
          "	191	192	194	193	-1	" & vbNewLine &
          "	193	194	196	195	-1	" & vbNewLine &
          "	195	196	198	197	-1	" & vbNewLine &
          "	197	198	200	199	-1	" & vbNewLine &
          "	199	200	202	201	-1	" & vbNewLine &
          "	201	202	204	203	-1	" & vbNewLine &
          "	203	204	206	205	-1	" & vbNewLine &
          "	205	206	208	207	-1	" & vbNewLine &
          "	207	208	210	209	-1	" & vbNewLine &
          "	209	210	212	211	-1	" & vbNewLine &
          "	211	212	214	213	-1	" & vbNewLine &
          "	213	214	216	215	-1	" & vbNewLine &
          "	215	216	218	217	-1	" & vbNewLine &
          "	217	218	220	219	-1	" & vbNewLine &
          "	219	220	222	221	-1	" & vbNewLine &
          "	221	222	224	223	-1	" & vbNewLine &
          "	223	224	226	225	-1	" & vbNewLine &
          "	225	226	228	227	-1	" & vbNewLine &
          "	227	228	230	229	-1	" & vbNewLine &
          "	229	230	232	231	-1	" & vbNewLine &
          "	231	232	234	233	-1	" & vbNewLine &
          "	233	234	236	235	-1	" & vbNewLine &
          "	235	236	238	237	-1	" & vbNewLine &
          "	237	238	240	239	-1	" & vbNewLine &
          "	241	242	244	243	-1	" & vbNewLine &
          "	243	244	246	245	-1	" & vbNewLine &
          "	245	246	248	247	-1	" & vbNewLine &
          "	247	248	250	249	-1	" & vbNewLine &
          "	249	250	252	251	-1	" & vbNewLine &
          "	251	252	254	253	-1	" & vbNewLine &
          "	253	254	256	255	-1	" & vbNewLine &
          "	255	256	258	257	-1	" & vbNewLine &
          "	257	258	260	259	-1	" & vbNewLine &
          "	259	260	262	261	-1	" & vbNewLine &
          "	261	262	264	263	-1	" & vbNewLine &
          "	263	264	266	265	-1	" & vbNewLine &
          "	265	266	268	267	-1	" & vbNewLine &
          "	267	268	270	269	-1	" & vbNewLine &
          "	269	270	272	271	-1	" & vbNewLine &
          "	271	272	274	273	-1	" & vbNewLine &
          "	273	274	276	275	-1	" & vbNewLine &
          "	275	276	278	277	-1	" & vbNewLine &
          "	277	278	280	279	-1	" & vbNewLine &
          "	279	280	282	281	-1	" & vbNewLine &
          "	281	282	284	283	-1	" & vbNewLine &
          "	283	284	286	285	-1	" & vbNewLine &
          "	285	286	288	287	-1	" & vbNewLine &
          "	287	288	290	289	-1	" & vbNewLine &
          "	289	290	292	291	-1	" & vbNewLine &
          "	291	292	294	293	-1	" & vbNewLine &
          "	293	294	296	295	-1	" & vbNewLine &
          "	295	296	298	297	-1	" & vbNewLine &
          "	297	298	300	299	-1	" & vbNewLine &
          "	299	300	302	301	-1	" & vbNewLine &
          "	301	302	304	303	-1	" & vbNewLine &
          "	303	304	306	305	-1	" & vbNewLine &
          "	305	306	308	307	-1	" & vbNewLine &
          "	307	308	310	309	-1	" & vbNewLine &
          "	309	310	312	311	-1	" & vbNewLine &
          "	311	312	314	313	-1	" & vbNewLine &
          "	313	314	316	315	-1	" & vbNewLine &
          "	315	316	318	317	-1	" & vbNewLine &
          "	317	318	320	319	-1	" & vbNewLine &
          "	319	320	322	321	-1	" & vbNewLine &
          "	321	322	324	323	-1	" & vbNewLine &
          "	323	324	326	325	-1	" & vbNewLine &
          "	325	326	328	327	-1	" & vbNewLine &
          "	327	328	330	329	-1	" & vbNewLine &
          "	329	330	332	331	-1	" & vbNewLine &
          "	331	332	334	333	-1	" & vbNewLine &
          "	333	334	336	335	-1	" & vbNewLine &
          "	335	336	338	337	-1	" & vbNewLine &
          "	337	338	340	339	-1	" & vbNewLine &
          "	339	340	342	341	-1	" & vbNewLine &
          "	341	342	344	343	-1	" & vbNewLine &
          "	343	344	346	345	-1	" & vbNewLine &
          "	345	346	348	347	-1	" & vbNewLine &
          "	347	348	350	349	-1	" & vbNewLine &
          "	349	350	352	351	-1	" & vbNewLine &
          "	351	352	354	353	-1	" & vbNewLine &
          "	353	354	356	355	-1	" & vbNewLine &
          "	355	356	358	357	-1	" & vbNewLine &
          "	357	358	360	359	-1	" & vbNewLine &
          "	361	362	364	363	-1	" & vbNewLine &
          "	363	364	366	365	-1	" & vbNewLine &
          "	365	366	368	367	-1	" & vbNewLine &
          "	367	368	370	369	-1	" & vbNewLine &
          "	369	370	372	371	-1	" & vbNewLine &
          "	371	372	374	373	-1	" & vbNewLine &
          "	373	374	376	375	-1	" & vbNewLine &
          "	375	376	378	377	-1	" & vbNewLine &
          "	377	378	380	379	-1	" & vbNewLine &
          "	379	380	382	381	-1	" & vbNewLine &
          "	381	382	384	383	-1	" & vbNewLine &
          "	383	384	386	385	-1	" & vbNewLine &
          "	385	386	388	387	-1	" & vbNewLine &
          "	387	388	390	389	-1	" & vbNewLine &
          "	389	390	392	391	-1	" & vbNewLine &
          "	391	392	394	393	-1	" & vbNewLine &
          "	393	394	396	395	-1	" & vbNewLine &
          "	395	396	398	397	-1	" & vbNewLine &
          "	397	398	400	399	-1	" & vbNewLine &
          "	399	400	402	401	-1	" & vbNewLine &
          "	401	402	404	403	-1	" & vbNewLine &
          "	403	404	406	405	-1	" & vbNewLine &
          "	405	406	408	407	-1	" & vbNewLine &
          "	407	408	410	409	-1	" & vbNewLine &
          "	409	410	412	411	-1	" & vbNewLine &
          "	411	412	414	413	-1	" & vbNewLine &
          "	413	414	416	415	-1	" & vbNewLine &
          "	415	416	418	417	-1	" & vbNewLine &
          "	417	418	420	419	-1	" & vbNewLine &
          "	419	420	422	421	-1	" & vbNewLine &
          "	421	422	424	423	-1	" & vbNewLine &
          "	423	424	426	425	-1	" & vbNewLine &
          "	425	426	428	427	-1	" & vbNewLine &
          "	427	428	430	429	-1	" & vbNewLine &
          "	429	430	432	431	-1	" & vbNewLine &
          "	431	432	434	433	-1	" & vbNewLine &
          "	433	434	436	435	-1	" & vbNewLine &
          "	435	436	438	437	-1	" & vbNewLine &
          "	437	438	440	439	-1	" & vbNewLine &
          "	439	440	442	441	-1	" & vbNewLine &
          "	441	442	444	443	-1	" & vbNewLine &
          "	443	444	446	445	-1	" & vbNewLine &
          "	445	446	448	447	-1	" & vbNewLine &
          "	447	448	450	449	-1	" & vbNewLine &
          "	449	450	452	451	-1	" & vbNewLine &
          "	451	452	454	453	-1	" & vbNewLine &
          "	453	454	456	455	-1	" & vbNewLine &
          "	455	456	458	457	-1	" & vbNewLine &
          "	457	458	460	459	-1	" & vbNewLine &
          "	459	460	462	461	-1	" & vbNewLine &
          "	461	462	464	463	-1	" & vbNewLine &
          "	463	464	466	465	-1	" & vbNewLine &
          "	465	466	468	467	-1	" & vbNewLine &
          "	467	468	470	469	-1	" & vbNewLine &
          "	469	470	472	471	-1	" & vbNewLine &
          "	471	472	474	473	-1	" & vbNewLine &
          "	473	474	476	475	-1	" & vbNewLine &
          "	475	476	478	477	-1	" & vbNewLine &
          "	477	478	480	479	-1	" & vbNewLine &
          "	481	482	484	483	-1	" & vbNewLine &
          "	483	484	486	485	-1	" & vbNewLine &
          "	485	486	488	487	-1	" & vbNewLine &
          "	487	488	490	489	-1	" & vbNewLine &
          "	489	490	492	491	-1	" & vbNewLine &
          "	491	492	494	493	-1	" & vbNewLine &
          "	493	494	496	495	-1	" & vbNewLine &
          "	495	496	498	497	-1	" & vbNewLine &
          "	497	498	500	499	-1	" & vbNewLine &
          "	499	500	502	501	-1	" & vbNewLine &
          "	501	502	504	503	-1	" & vbNewLine &
          "	503	504	506	505	-1	" & vbNewLine &
          "	505	506	508	507	-1	" & vbNewLine &
          "	507	508	510	509	-1	" & vbNewLine &
          "	509	510	512	511	-1	" & vbNewLine &
          "	511	512	514	513	-1	" & vbNewLine &
          "	513	514	516	515	-1	" & vbNewLine &
          "	515	516	518	517	-1	" & vbNewLine &
          "	517	518	520	519	-1	" & vbNewLine &
          "	519	520	522	521	-1	" & vbNewLine &
          "	521	522	524	523	-1	" & vbNewLine &
          "	523	524	526	525	-1	" & vbNewLine &
          "	525	526	528	527	-1	" & vbNewLine &
          "	527	528	530	529	-1	" & vbNewLine &
          "	529	530	532	531	-1	" & vbNewLine &
          "	531	532	534	533	-1	" & vbNewLine &
          "	533	534	536	535	-1	" & vbNewLine &
          "	535	536	538	537	-1	" & vbNewLine &
          "	537	538	540	539	-1	" & vbNewLine &
          "	539	540	542	541	-1	" & vbNewLine &
          "	541	542	544	543	-1	" & vbNewLine &
          "	543	544	546	545	-1	" & vbNewLine &
          "	545	546	548	547	-1	" & vbNewLine &
          "	547	548	550	549	-1	" & vbNewLine &
          "	549	550	552	551	-1	" & vbNewLine &
          "	551	552	554	553	-1	" & vbNewLine &
          "	553	554	556	555	-1	" & vbNewLine &
          "	555	556	558	557	-1	" & vbNewLine &
          "	557	558	560	559	-1	" & vbNewLine &
          "	559	560	562	561	-1	" & vbNewLine &
          "	561	562	564	563	-1	" & vbNewLine &
          "	563	564	566	565	-1	" & vbNewLine &
          "	565	566	568	567	-1	" & vbNewLine &
          "	567	568	570	569	-1	" & vbNewLine &
          "	569	570	572	571	-1	" & vbNewLine &
          "	571	572	574	573	-1	" & vbNewLine &
          "	573	574	576	575	-1	" & vbNewLine &
          "	575	576	578	577	-1	" & vbNewLine &
          "	577	578	580	579	-1	" & vbNewLine &
          "	579	580	582	581	-1	" & vbNewLine &
          "	581	582	584	583	-1	" & vbNewLine &
          "	583	584	586	585	-1	" & vbNewLine &
          "	585	586	588	587	-1	" & vbNewLine &
          "	587	588	590	589	-1	" & vbNewLine &
          "	589	590	592	591	-1	" & vbNewLine &
          "	591	592	594	593	-1	" & vbNewLine &
          "	593	594	596	595	-1	" & vbNewLine &
          "	595	596	598	597	-1	" & vbNewLine &
          "	597	598	600	599	-1	" & vbNewLine &
          "	601	602	604	603	-1	" & vbNewLine &
          "	603	604	606	605	-1	" & vbNewLine &
          "	605	606	608	607	-1	" & vbNewLine &
          "	607	608	610	609	-1	" & vbNewLine &
          "	609	610	612	611	-1	" & vbNewLine &
          "	611	612	614	613	-1	" & vbNewLine &
          "	613	614	616	615	-1	" & vbNewLine &
          "	615	616	618	617	-1	" & vbNewLine &
          "	617	618	620	619	-1	" & vbNewLine &
          "	619	620	622	621	-1	" & vbNewLine &
          "	621	622	624	623	-1	" & vbNewLine &
          "	623	624	626	625	-1	" & vbNewLine &
          "	625	626	628	627	-1	" & vbNewLine &
          "	627	628	630	629	-1	" & vbNewLine &
          "	629	630	632	631	-1	" & vbNewLine &
          "	631	632	634	633	-1	" & vbNewLine &
          "	633	634	636	635	-1	" & vbNewLine &
          "	635	636	638	637	-1	" & vbNewLine &
          "	637	638	640	639	-1	" & vbNewLine &
          "	639	640	642	641	-1	" & vbNewLine &
          "	641	642	644	643	-1	" & vbNewLine &
          "	643	644	646	645	-1	" & vbNewLine &
          "	645	646	648	647	-1	" & vbNewLine &
          "	647	648	650	649	-1	" & vbNewLine &
          "	649	650	652	651	-1	" & vbNewLine &
          "	651	652	654	653	-1	" & vbNewLine &
          "	653	654	656	655	-1	" & vbNewLine &
          "	655	656	658	657	-1	" & vbNewLine &
          "	657	658	660	659	-1	" & vbNewLine &
          "	659	660	662	661	-1	" & vbNewLine &
          "	661	662	664	663	-1	" & vbNewLine &
          "	663	664	666	665	-1	" & vbNewLine &
          "	665	666	668	667	-1	" & vbNewLine &
          "	667	668	670	669	-1	" & vbNewLine &
          "	669	670	672	671	-1	" & vbNewLine &
          "	671	672	674	673	-1	" & vbNewLine &
          "	673	674	676	675	-1	" & vbNewLine &
          "	675	676	678	677	-1	" & vbNewLine &
          "	677	678	680	679	-1	" & vbNewLine &
          "	679	680	682	681	-1	" & vbNewLine &
          "	681	682	684	683	-1	" & vbNewLine &
          "	683	684	686	685	-1	" & vbNewLine &
          "	685	686	688	687	-1	" & vbNewLine &
          "	687	688	690	689	-1	" & vbNewLine &
          "	689	690	692	691	-1	" & vbNewLine &
          "	691	692	694	693	-1	" & vbNewLine &
          "	693	694	696	695	-1	" & vbNewLine &
          "	695	696	698	697	-1	" & vbNewLine &
          "	697	698	700	699	-1	" & vbNewLine &
          "	699	700	702	701	-1	" & vbNewLine &
          "	701	702	704	703	-1	" & vbNewLine &
          "	703	704	706	705	-1	" & vbNewLine &
          "	705	706	708	707	-1	" & vbNewLine &
          "	707	708	710	709	-1	" & vbNewLine &
          "	709	710	712	711	-1	" & vbNewLine &
          "	711	712	714	713	-1	" & vbNewLine &
          "	713	714	716	715	-1	" & vbNewLine &
          "	715	716	718	717	-1	" & vbNewLine &
          "	717	718	720	719	-1	" & vbNewLine &
          "	721	722	724	723	-1	" & vbNewLine &
          "	723	724	726	725	-1	" & vbNewLine &
          "	725	726	728	727	-1	" & vbNewLine &
          "	727	728	730	729	-1	" & vbNewLine &
          "	729	730	732	731	-1	" & vbNewLine &
          "	731	732	734	733	-1	" & vbNewLine &
          "	733	734	736	735	-1	" & vbNewLine &
          "	735	736	738	737	-1	" & vbNewLine &
          "	737	738	740	739	-1	" & vbNewLine &
          "	739	740	742	741	-1	" & vbNewLine &
          "	741	742	744	743	-1	" & vbNewLine &
          "	743	744	746	745	-1	" & vbNewLine &
          "	745	746	748	747	-1	" & vbNewLine &
          "	747	748	750	749	-1	" & vbNewLine &
          "	749	750	752	751	-1	" & vbNewLine &
          "	751	752	754	753	-1	" & vbNewLine &
          "	753	754	756	755	-1	" & vbNewLine &
          "	755	756	758	757	-1	" & vbNewLine &
          "	757	758	760	759	-1	" & vbNewLine &
          "	759	760	762	761	-1	" & vbNewLine &
          "	761	762	764	763	-1	" & vbNewLine &
          "	763	764	766	765	-1	" & vbNewLine &
          "	765	766	768	767	-1	" & vbNewLine &
          "	767	768	770	769	-1	" & vbNewLine &
          "	769	770	772	771	-1	" & vbNewLine &
          "	771	772	774	773	-1	" & vbNewLine &
          "	773	774	776	775	-1	" & vbNewLine &
          "	775	776	778	777	-1	" & vbNewLine &
          "	777	778	780	779	-1	" & vbNewLine &
          "	779	780	782	781	-1	" & vbNewLine &
          "	781	782	784	783	-1	" & vbNewLine &
          "	783	784	786	785	-1	" & vbNewLine &
          "	785	786	788	787	-1	" & vbNewLine &
          "	787	788	790	789	-1	" & vbNewLine &
          "	789	790	792	791	-1	" & vbNewLine &
          "	791	792	794	793	-1	" & vbNewLine &
          "	793	794	796	795	-1	" & vbNewLine &
          "	795	796	798	797	-1	" & vbNewLine &
          "	797	798	800	799	-1	" & vbNewLine &
          "	799	800	802	801	-1	" & vbNewLine &
          "	801	802	804	803	-1	" & vbNewLine &
          "	803	804	806	805	-1	" & vbNewLine &
          "	805	806	808	807	-1	" & vbNewLine &
          "	807	808	810	809	-1	" & vbNewLine &
          "	809	810	812	811	-1	" & vbNewLine &
          "	811	812	814	813	-1	" & vbNewLine &
          "	813	814	816	815	-1	" & vbNewLine &
          "	815	816	818	817	-1	" & vbNewLine &
          "	817	818	820	819	-1	" & vbNewLine &
          "	819	820	822	821	-1	" & vbNewLine &
          "	821	822	824	823	-1	" & vbNewLine &
          "	823	824	826	825	-1	" & vbNewLine &
          "	825	826	828	827	-1	" & vbNewLine &
          "	827	828	830	829	-1	" & vbNewLine &
          "	829	830	832	831	-1	" & vbNewLine &
          "	831	832	834	833	-1	" & vbNewLine &
          "	833	834	836	835	-1	" & vbNewLine &
          "	835	836	838	837	-1	" & vbNewLine &
          "	837	838	840	839	-1	" & vbNewLine &
          "	841	842	844	843	-1	" & vbNewLine &
          "	843	844	846	845	-1	" & vbNewLine &
          "	845	846	848	847	-1	" & vbNewLine &
          "	847	848	850	849	-1	" & vbNewLine &
          "	849	850	852	851	-1	" & vbNewLine &
          "	851	852	854	853	-1	" & vbNewLine &
          "	853	854	856	855	-1	" & vbNewLine &
          "	855	856	858	857	-1	" & vbNewLine &
          "	857	858	860	859	-1	" & vbNewLine &
          "	859	860	862	861	-1	" & vbNewLine &
          "	861	862	864	863	-1	" & vbNewLine &
          "	863	864	866	865	-1	" & vbNewLine &
          "	865	866	868	867	-1	" & vbNewLine &
          "	867	868	870	869	-1	" & vbNewLine &
          "	869	870	872	871	-1	" & vbNewLine &
          "	871	872	874	873	-1	" & vbNewLine &
          "	873	874	876	875	-1	" & vbNewLine &
          "	875	876	878	877	-1	" & vbNewLine &
          "	877	878	880	879	-1	" & vbNewLine &
          "	879	880	882	881	-1	" & vbNewLine &
          "	881	882	884	883	-1	" & vbNewLine &
          "	883	884	886	885	-1	" & vbNewLine &
          "	885	886	888	887	-1	" & vbNewLine &
          "	887	888	890	889	-1	" & vbNewLine &
          "	889	890	892	891	-1	" & vbNewLine &
          "	891	892	894	893	-1	" & vbNewLine &
          "	893	894	896	895	-1	" & vbNewLine &
          "	895	896	898	897	-1	" & vbNewLine &
          "	897	898	900	899	-1	" & vbNewLine &
          "	899	900	902	901	-1	" & vbNewLine &
          "	901	902	904	903	-1	" & vbNewLine &
          "	903	904	906	905	-1	" & vbNewLine &
          "	905	906	908	907	-1	" & vbNewLine &
          "	907	908	910	909	-1	" & vbNewLine &
          "	909	910	912	911	-1	" & vbNewLine &
          "	911	912	914	913	-1	" & vbNewLine &
          "	913	914	916	915	-1	" & vbNewLine &
          "	915	916	918	917	-1	" & vbNewLine &
          "	917	918	920	919	-1	" & vbNewLine &
          "	919	920	922	921	-1	" & vbNewLine &
          "	921	922	924	923	-1	" & vbNewLine &
          "	923	924	926	925	-1	" & vbNewLine &
          "	925	926	928	927	-1	" & vbNewLine &
          "	927	928	930	929	-1	" & vbNewLine &
          "	929	930	932	931	-1	" & vbNewLine &
          "	931	932	934	933	-1	" & vbNewLine &
          "	933	934	936	935	-1	" & vbNewLine &
          "	935	936	938	937	-1	" & vbNewLine &
          "	937	938	940	939	-1	" & vbNewLine &
          "	939	940	942	941	-1	" & vbNewLine &
          "	941	942	944	943	-1	" & vbNewLine &
          "	943	944	946	945	-1	" & vbNewLine &
          "	945	946	948	947	-1	" & vbNewLine &
          "	947	948	950	949	-1	" & vbNewLine &
          "	949	950	952	951	-1	" & vbNewLine &
          "	951	952	954	953	-1	" & vbNewLine &
          "	953	954	956	955	-1	" & vbNewLine &
          "	955	956	958	957	-1	" & vbNewLine &
          "	957	958	960	959	-1	" & vbNewLine &
          "	961	962	964	963	-1	" & vbNewLine &
          "	963	964	966	965	-1	" & vbNewLine &
          "	965	966	968	967	-1	" & vbNewLine &
          "	967	968	970	969	-1	" & vbNewLine &
          "	969	970	972	971	-1	" & vbNewLine &
          "	971	972	974	973	-1	" & vbNewLine &
          "	973	974	976	975	-1	" & vbNewLine &
          "	975	976	978	977	-1	" & vbNewLine &
          "	977	978	980	979	-1	" & vbNewLine &
          "	979	980	982	981	-1	" & vbNewLine &
          "	981	982	984	983	-1	" & vbNewLine &
          "	983	984	986	985	-1	" & vbNewLine &
          "	985	986	988	987	-1	" & vbNewLine &
          "	987	988	990	989	-1	" & vbNewLine &
          "	989	990	992	991	-1	" & vbNewLine &
          "	991	992	994	993	-1	" & vbNewLine &
          "	993	994	996	995	-1	" & vbNewLine &
          "	995	996	998	997	-1	" & vbNewLine &
          "	997	998	1000	999	-1	" & vbNewLine &
          "	999	1000	1002	1001	-1	" & vbNewLine &
          "	1001	1002	1004	1003	-1	" & vbNewLine &
          "	1003	1004	1006	1005	-1	" & vbNewLine &
          "	1005	1006	1008	1007	-1	" & vbNewLine &
          "	1007	1008	1010	1009	-1	" & vbNewLine &
          "	1009	1010	1012	1011	-1	" & vbNewLine &
          "	1011	1012	1014	1013	-1	" & vbNewLine &
          "	1013	1014	1016	1015	-1	" & vbNewLine &
          "	1015	1016	1018	1017	-1	" & vbNewLine &
          "	1017	1018	1020	1019	-1	" & vbNewLine &
          "	1019	1020	1022	1021	-1	" & vbNewLine &
          "	1021	1022	1024	1023	-1	" & vbNewLine &
          "	1023	1024	1026	1025	-1	" & vbNewLine &
          "	1025	1026	1028	1027	-1	" & vbNewLine &
          "	1027	1028	1030	1029	-1	" & vbNewLine &
          "	1029	1030	1032	1031	-1	" & vbNewLine &
          "	1031	1032	1034	1033	-1	" & vbNewLine &
          "	1033	1034	1036	1035	-1	" & vbNewLine &
          "	1035	1036	1038	1037	-1	" & vbNewLine &
          "	1037	1038	1040	1039	-1	" & vbNewLine &
          "	1039	1040	1042	1041	-1	" & vbNewLine &
          "	1041	1042	1044	1043	-1	" & vbNewLine &
          "	1043	1044	1046	1045	-1	" & vbNewLine &
          "	1045	1046	1048	1047	-1	" & vbNewLine &
          "	1047	1048	1050	1049	-1	" & vbNewLine &
          "	1049	1050	1052	1051	-1	" & vbNewLine &
          "	1051	1052	1054	1053	-1	" & vbNewLine &
          "	1053	1054	1056	1055	-1	" & vbNewLine &
          "	1055	1056	1058	1057	-1	" & vbNewLine &
          "	1057	1058	1060	1059	-1	" & vbNewLine &
          "	1059	1060	1062	1061	-1	" & vbNewLine &
          "	1061	1062	1064	1063	-1	" & vbNewLine &
          "	1063	1064	1066	1065	-1	" & vbNewLine &
          "	1065	1066	1068	1067	-1	" & vbNewLine &
          "	1067	1068	1070	1069	-1	" & vbNewLine &
          "	1069	1070	1072	1071	-1	" & vbNewLine &
          "	1071	1072	1074	1073	-1	" & vbNewLine &
          "	1073	1074	1076	1075	-1	" & vbNewLine &
          "	1075	1076	1078	1077	-1	" & vbNewLine &
          "	1077	1078	1080	1079	-1	" & vbNewLine &
          "	1081	1082	1084	1083	-1	" & vbNewLine &
          "	1083	1084	1086	1085	-1	" & vbNewLine &
          "	1085	1086	1088	1087	-1	" & vbNewLine &
          "	1087	1088	1090	1089	-1	" & vbNewLine &
          "	1089	1090	1092	1091	-1	" & vbNewLine &
          "	1091	1092	1094	1093	-1	" & vbNewLine &
          "	1093	1094	1096	1095	-1	" & vbNewLine &
          "	1095	1096	1098	1097	-1	" & vbNewLine &
          "	1097	1098	1100	1099	-1	" & vbNewLine &
          "	1099	1100	1102	1101	-1	" & vbNewLine &
          "	1101	1102	1104	1103	-1	" & vbNewLine &
          "	1103	1104	1106	1105	-1	" & vbNewLine &
          "	1105	1106	1108	1107	-1	" & vbNewLine &
          "	1107	1108	1110	1109	-1	" & vbNewLine &
          "	1109	1110	1112	1111	-1	" & vbNewLine &
          "	1111	1112	1114	1113	-1	" & vbNewLine &
          "	1113	1114	1116	1115	-1	" & vbNewLine &
          "	1115	1116	1118	1117	-1	" & vbNewLine &
          "	1117	1118	1120	1119	-1	" & vbNewLine &
          "	1119	1120	1122	1121	-1	" & vbNewLine &
          "	1121	1122	1124	1123	-1	" & vbNewLine &
          "	1123	1124	1126	1125	-1	" & vbNewLine &
          "	1125	1126	1128	1127	-1	" & vbNewLine &
          "	1127	1128	1130	1129	-1	" & vbNewLine &
          "	1129	1130	1132	1131	-1	" & vbNewLine &
          "	1131	1132	1134	1133	-1	" & vbNewLine &
          "	1133	1134	1136	1135	-1	" & vbNewLine &
          "	1135	1136	1138	1137	-1	" & vbNewLine &
          "	1137	1138	1140	1139	-1	" & vbNewLine &
          "	1139	1140	1142	1141	-1	" & vbNewLine &
          "	1141	1142	1144	1143	-1	" & vbNewLine &
          "	1143	1144	1146	1145	-1	" & vbNewLine &
          "	1145	1146	1148	1147	-1	" & vbNewLine &
          "	1147	1148	1150	1149	-1	" & vbNewLine &
          "	1149	1150	1152	1151	-1	" & vbNewLine &
          "	1151	1152	1154	1153	-1	" & vbNewLine &
          "	1153	1154	1156	1155	-1	" & vbNewLine &
          "	1155	1156	1158	1157	-1	" & vbNewLine &
          "	1157	1158	1160	1159	-1	" & vbNewLine &
          "	1159	1160	1162	1161	-1	" & vbNewLine &
          "	1161	1162	1164	1163	-1	" & vbNewLine &
          "	1163	1164	1166	1165	-1	" & vbNewLine &
          "	1165	1166	1168	1167	-1	" & vbNewLine &
          "	1167	1168	1170	1169	-1	" & vbNewLine &
          "	1169	1170	1172	1171	-1	" & vbNewLine &
          "	1171	1172	1174	1173	-1	" & vbNewLine &
          "	1173	1174	1176	1175	-1	" & vbNewLine &
          "	1175	1176	1178	1177	-1	" & vbNewLine &
          "	1177	1178	1180	1179	-1	" & vbNewLine &
          "	1179	1180	1182	1181	-1	" & vbNewLine &
          "	1181	1182	1184	1183	-1	" & vbNewLine &
          "	1183	1184	1186	1185	-1	" & vbNewLine &
          "	1185	1186	1188	1187	-1	" & vbNewLine &
          "	1187	1188	1190	1189	-1	" & vbNewLine &
          "	1189	1190	1192	1191	-1	" & vbNewLine &
          "	1191	1192	1194	1193	-1	" & vbNewLine &
          "	1193	1194	1196	1195	-1	" & vbNewLine &
          "	1195	1196	1198	1197	-1	" & vbNewLine &
          "	1197	1198	1200	1199	-1	" & vbNewLine &
          "' solid='false'>")
        ' Opens the point attribute of the Coordinate node. Everything printed until the closing
        ' '/> becomes its value, read as a whitespace-separated list of x y z triples.
        PrintLine(F, "  <Coordinate point ='")

        ' This origin point takes index 0, which no row of coordIndex uses. It only shifts the
        ' numbering so that the first swept point gets index 1. PrintLine with several arguments
        ' puts each value in its own print zone, so the three numbers come out separated by
        ' spaces.
        PrintLine(F, Format$(0, "0.000"), Format$(0, "0.000"), Format$("0.000"))
        ' Blank lines only add whitespace inside the attribute and take no point index.
        PrintLine(F, "")
        PrintLine(F, "")

        ' Settles pasHelice, the axial advance per full turn that goes into every Z coordinate
        ' below. For the gear types in the first Case, the value already held is kept.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "cremaillere", "conique", "epicycloidal"
            Case "roue-vis"
                ' With beta equal to 0, the pitch becomes 1000000, which is written into the
                ' shared variable itself. With that pitch, a point at angle π lies 500000 above
                ' its section position.
                If beta = 0 Then pasHelice = 1000000
                ' A left-hand sense negates the shared value in place, so the sweep advances
                ' toward negative Z. Because the change is made to module state, it is applied
                ' again on every call. A right-hand sense, or any other sensHelice value, leaves
                ' the magnitude as it is.
                If beta <> 0 Then
                    If sensHelice = sensHeliceDroite Then pasHelice = pasHelice
                    If sensHelice = sensHeliceGauche Then pasHelice = -pasHelice
                End If
        End Select

        ' With "vif", the tip fillet radius ra is forced to 0.01, so the fillet formulas below
        ' still give tangent points, lying almost at the corner. With "rayon", or any other value,
        ' the existing ra is used. The forced value stays in the shared ra.
        Select Case FormeTete
            Case "rayon"
            Case "vif"
                ra = 0.01
        End Select

        ' a is the axial offset of the straight flank between radii rprimitif and rtete at angle
        ' alpha_t, given in radians as Math.Tan expects. For rtete - rprimitif = 2 and alpha_t =
        ' 0.349, tan is 0.364 and a = 0.728.
        a = CSng((rtete - rprimitif) * Math.Tan(alpha_t))
        ' b is the tangent length of a fillet of radius ra placed between the flank and the tip
        ' line. The two lines turn by π/2 - alpha_t, so the length is ra × tan of half that. For
        ' ra = 0.5 and alpha_t = 0.349: half-angle 0.611, tan 0.700, b = 0.350.
        b = CSng(ra * Math.Tan((pi / 2 - alpha_t) / 2))

        ' P2 is where the tip fillet leaves the tip line at radius rtete. The point starts at
        ' pasAxial/2 and moves by half of st, less a and less b. Example: pasAxial = 6.283, st =
        ' 3.142, a = 0.728, b = 0.350 gives X2 = 3.1415 - (1.571 - 0.728 - 0.350) = 2.649.
        X2 = pasAxial / 2 - (st / 2 - a - b)
        Y2 = rtete

        ' P3 is where the tip fillet meets the flank. It lies ra away from the fillet centre P4
        ' along (−cos alpha_t, sin alpha_t). With the numbers above: X3 = 2.649 - 0.470 = 2.179,
        ' and Y3 = rtete - 0.5 + 0.171.
        X3 = CSng(X2 - ra * Math.Cos(alpha_t))
        Y3 = CSng(rtete - ra + ra * Math.Sin(alpha_t))

        ' Publishes the radius of P3 in module state.
        long_P0_P6 = Y3

        ' P4 is the centre of the tip fillet, directly below P2 at distance ra.
        X4 = CSng(X2)
        Y4 = CSng(rtete - ra)

        ' Same rule for the root as for the tip. "vif" forces the shared rf to 0.01, while "rayon"
        ' keeps the existing rf.
        Select Case FormePied
            Case "rayon"
            Case "vif"
                rf = 0.01
        End Select

        ' c is the flank's axial offset between rpied and rprimitif, and d is the root fillet's
        ' tangent length. Both are worked out the same way as a and b. For rprimitif - rpied =
        ' 2.5, rf = 0.4 and alpha_t = 0.349: c = 0.910 and d = 0.280.
        c = CSng((rprimitif - rpied) * Math.Tan(alpha_t))
        d = CSng(rf * Math.Tan((pi / 2 - alpha_t) / 2))

        ' P7 is where the root fillet meets the root line at radius rpied. Going toward the root
        ' the section moves away from pasAxial/2, so c and d are added to half of st rather than
        ' subtracted as at the tip. Example: X7 = 3.1415 - (1.571 + 0.910 + 0.280) = 0.381.
        X7 = CSng(pasAxial / 2 - (st / 2 + c + d))
        Y7 = CSng(rpied)

        ' P6 is where the root fillet meets the flank. It lies rf away from the centre P8 along
        ' (cos alpha_t, −sin alpha_t). The straight segment from P3 to P6 is the flank.
        X6 = CSng(X7 + rf * Math.Cos(alpha_t))
        Y6 = CSng(rpied + rf - rf * Math.Sin(alpha_t))

        ' P8 is the root fillet centre, directly above P7 at distance rf.
        X8 = X7
        Y8 = CSng(rpied + rf)

        ' Every strip starts its sweep at angle 0. The angle is reset before each loop because the
        ' previous loop leaves it near 2π.
        X3D_angle = 0

        ' 1ere face 
        For i = 1 To 60

            ' Each pass prints two points at the same angle, here P1 then P2. A point's section Y
            ' becomes its radius about the Z axis, and its section X becomes its axial position.
            ' The 60 passes give points 1 to 120. X1, Y1, X9 and Y9 are not assigned in this
            ' routine and are read as they stand in module state.
            X3D_X = CSng(Y1 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y1 * Math.Sin(X3D_angle))
            ' The helical term adds angle/(2π) of one pitch to the axial position. At angle π the
            ' point has moved by pasHelice/2, and at 2π by a full pasHelice.
            X3D_Z = CSng(X1 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y2 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y2 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X2 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            ' Sixty passes with a step of 2π/59 make 59 steps, so the last pass lands at 2π, apart
            ' from rounding. The strip thus covers one full turn with 59 quads, and its last pair
            ' sits one pitch above its first pair.
            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        ' The separator lines are whitespace inside the attribute and do not consume point
        ' indices.
        PrintLine(F, "")
        PrintLine(F, "")

        ' Second strip, points 121 to 240. It runs from P2 on the tip line to P3 on the flank, so
        ' its quads form a straight chord across the tip fillet.
        X3D_angle = 0

        For i = 1 To 60

            X3D_X = CSng(Y2 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y2 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X2 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y3 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y3 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X3 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")

        X3D_angle = 0

        ' Third strip, points 241 to 360. It follows the straight flank from P3 down to P6.
        For i = 1 To 60

            X3D_X = CSng(Y3 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y3 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X3 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y6 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y6 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X6 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")

        X3D_angle = 0

        ' Fourth strip, points 361 to 480. It is the straight chord across the root fillet from P6
        ' to P7.
        For i = 1 To 60

            X3D_X = CSng(Y6 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y6 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X6 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y7 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y7 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X7 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")

        X3D_angle = 0

        ' Fifth strip, points 481 to 600. It runs from P7 on the root line to P9.
        For i = 1 To 60

            X3D_X = CSng(Y7 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y7 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X7 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y9 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y9 * Math.Sin(X3D_angle))
            X3D_Z = CSng(X9 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next
        ' These extra blank lines mark the end of the first face and change no indices.
        PrintLine(F, "")
        PrintLine(F, "")
        PrintLine(F, "")
        PrintLine(F, "")

        ' The second face reuses the same five point pairs in the same order. This keeps its
        ' numbering at 601 to 1200, matching the second half of coordIndex.
        X3D_angle = 0

        ' 2 ieme face 
        For i = 1 To 60

            ' Sixth strip, points 601 to 720, from P1 to P2. Only the section's axial coordinate
            ' is negated, which mirrors the section about Z = 0. The helical term keeps its sign,
            ' so both faces wind the same way. At angle π this point sits at −X1 + pasHelice/2.
            X3D_X = CSng(Y1 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y1 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X1 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y2 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y2 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X2 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")

        X3D_angle = 0

        ' Seventh strip, points 721 to 840. It is the mirrored chord from P2 to P3 across the tip
        ' fillet.
        For i = 1 To 60

            X3D_X = CSng(Y2 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y2 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X2 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y3 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y3 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X3 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")

        X3D_angle = 0

        ' Eighth strip, points 841 to 960. It is the mirrored straight flank from P3 to P6.
        For i = 1 To 60

            X3D_X = CSng(Y3 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y3 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X3 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y6 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y6 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X6 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")

        X3D_angle = 0

        ' Ninth strip, points 961 to 1080. It is the mirrored chord from P6 to P7 across the root
        ' fillet.
        For i = 1 To 60

            X3D_X = CSng(Y6 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y6 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X6 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y7 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y7 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X7 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")

        X3D_angle = 0

        ' Tenth strip, points 1081 to 1200. It runs on the mirrored side from P7 to P9, ending the
        ' indices that coordIndex uses.
        For i = 1 To 60

            X3D_X = CSng(Y7 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y7 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X7 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_X = CSng(Y9 * Math.Cos(X3D_angle))
            X3D_Y = CSng(Y9 * Math.Sin(X3D_angle))
            X3D_Z = CSng(-X9 + X3D_angle / (2 * pi) * pasHelice)
            PrintLine(F, Format$(X3D_X, "0.000"), Format$(X3D_Y, "0.000"), Format$(X3D_Z, "0.000"))

            X3D_angle = X3D_angle + (2 * pi / 59)
        Next

        PrintLine(F, "")
        PrintLine(F, "")
        PrintLine(F, "")

        ' Closes the point attribute and the Coordinate element. The list now holds 1 + 10 × 120 =
        ' 1201 points, so indices run from 0 to 1200, and 1200 is the highest index in coordIndex.
        PrintLine(F, "'/>")
        ' Closes the element opened by the first PrintLine. solid='false' in that opening tag
        ' makes viewers draw both sides of every quad, so the winding order of the rows does not
        ' hide any face.
        PrintLine(F, "          </IndexedFaceSet>")

    End Sub

End Module
