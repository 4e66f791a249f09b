#!/usr/bin/perl
# 月相
#   perl MoonPhase_getPhase.pl FY FM FD TY TM TD [/w]
# 期間内 (日本時間) の新月・上弦・満月・下弦を「年-月-日,Shingetu|Jyougen|Mangetu|Kagen」で出力する。
use strict;
use warnings;
use FindBin;
use lib $FindBin::Bin;
use MoonPhase;

my ($fy, $fm, $fd, $ty, $tm, $td) = @ARGV;
my @names = qw(Shingetu Jyougen Mangetu Kagen);

my $from = cal2jd($fy, $fm, $fd) - 9 / 24;
my $to = cal2jd($ty, $tm, $td) + 1 - 9 / 24;
for (my $q = 4 * first_k($fy, $fm); (my $jd = phase_jd($q / 4)) < $to; $q++) {
    printf "%d-%02d-%02d,%s\r\n", jd2cal($jd), $names[$q % 4] if $jd >= $from;
}
