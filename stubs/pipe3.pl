#!/usr/bin/perl
# Stand-in for step 3 of the outside pipeline, primer design: reads <project>/data3 and, for each
# sequence whose repeat has long enough flanks, takes a primer of the optimal size from the start
# of the left flank and from the end of the right one (reverse-complemented), keeps the pairs
# whose product lies between the PCR lengths and writes them to <project>/primers.txt.
use strict;
use warnings;
use FindBin;
use lib $FindBin::Bin;
use Pipeline;

my @set = settings('set_pipe3.txt');
my ($minflank, $minmotif, $maxmotif, $minrepeats) = @set[1, 5, 6, 7];
my ($minpcr, $maxpcr, $project, $size) = @set[9, 10, 19, 22];
logline("Designing primers in $project/data3");
fail("No folder $project/data3") unless -d "$project/data3";
my ($files, @seqs) = read_fasta("$project/data3");
my @pairs;
for my $s (@seqs) {
    my ($name, $seq) = @$s;
    my ($start, $motif, $count) = find_repeat($seq, map { $_ => $minrepeats } $minmotif .. $maxmotif);
    next unless defined $start;
    my $right = length($seq) - $start - $count * length $motif;
    next if $start < $minflank or $right < $minflank or $start < $size or $right < $size;
    my $product = length $seq;
    next if $product < $minpcr or $product > $maxpcr;
    (my $reverse = reverse substr($seq, -$size)) =~ tr/ACGTacgt/TGCAtgca/;
    push @pairs, join("\t", $name, $motif, $count, uc substr($seq, 0, $size), uc $reverse, $product);
}
open(my $out, '>', "$project/primers.txt") or fail("Cannot write $project/primers.txt: $!");
print $out join("\t", qw(sequence motif repeats left_primer right_primer product_length)), "\n";
print $out "$_\n" for @pairs;
close $out;
logline(scalar(@seqs) . " sequences read");
logline(scalar(@pairs) . " primer pairs written to $project/primers.txt");
finish();
